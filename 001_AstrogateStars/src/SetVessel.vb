' Turns a chosen star, planet or moon and a typed orbit into a starting position and velocity,
' then writes them into a copy of a scenario file. GetSys_Click reads the body's radius, mass and
' other fields from an Access database through the shared connection, and the Leave handlers check
' each typed value. CalcParams_Click builds the rotation matrix and the RPOS and RVEL vectors and
' keeps r, µ, a and Euler_Rot in fields. ScenWrite_Click reads those fields, so it needs
' CalcParams_Click to have run first, which is also when its button is made visible. The matrix
' helpers treat a Vector3 as a row vector multiplied on the left of a Matrix3.
Imports System.Data.OleDb
Imports System.Math
Public Class SetVessel
    ''' <summary>
    ''' One connection object serves every query; each reader sets its connection string, opens it
    ''' and closes it again.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    Dim RPOS As Vector3
    Dim RVEL As Vector3
    Dim M As Double 'Body Mass
    Dim M2 As Double 'Star's mass
    Dim r As Double 'Body Radius (m)
    Dim G As Double = 0.0000000000667 'the Gravitational Constant
    Dim v As Double 'Orbital Velocity of Orbit
    Dim µ As Double 'Gravitational Constant * body mass (m^3/s^2)
    Dim ToRadian As Double = Math.PI / 180
    Dim starcoord As String
    Dim Starsql As String
    Dim Starcmd As OleDbCommand
    Dim Stards As DataSet
    Dim myStarAdapter As OleDbDataAdapter
    Dim CurntStar As Integer
    Dim StarCount As Integer
    ''' <summary>
    ''' Form-wide copy of the orbit's semi-major axis in metres, set by CalcParams_Click and read
    ''' again by ScenWrite_Click for the spaced-out vessels.
    ''' </summary>
    Dim SMA As Vector3
    Dim Planetsql As String
    Dim Planetcmd As OleDbCommand
    Dim Planetds As DataSet
    Dim myPlanetAdapter As OleDbDataAdapter
    Dim CurntPlanet As Integer
    Dim PlanetCount As Integer
    Dim Moonsql As String
    Dim Mooncmd As OleDbCommand
    Dim Moonds As DataSet
    Dim myMoonAdapter As OleDbDataAdapter
    Dim CurntMoon As Integer
    Dim MoonCount As Integer
    ''' <summary>
    ''' Height above the surface that OrbitHeight_Exit refuses; filled only when a planet or moon is
    ''' loaded.
    ''' </summary>
    Dim AtmosLimit As Double
    Dim Precession As Double
    Dim Obliquity As Double
    Dim PlanetLAN As Double
    Dim SidRealRot As Double
    Dim SidRealOffset As Double 'Sidereal/Real Time Offset in seconds
    Dim Eccentricity As Double 'Eccentricity of Orbit
    Dim PlanetSMA As Double 'Semi Major Axis of Orbit, in meters
    Dim PreObliquity As Double 'Obliquity of Precession in radians
    Dim PreLAN As Double 'LAN of Precession in radians
    Dim MJD_Today As Double
    ''' <summary>
    ''' Rotation from the orbit frame to the output frame, built from inclination and LAN and copied
    ''' to Euler_Rot, which ScenWrite_Click reuses for every other vessel.
    ''' </summary>
    Dim LAN_Inc_Rot As Matrix3
    Dim Euler_Rot As Matrix3
    ''' <summary>
    ''' Rows are combined by MUL so that a vector (x, y, z) maps to x*Row1 + y*Row2 + z*Row3.
    ''' </summary>
    Public Structure Matrix3
        Dim Row1 As Vector3 'r00 r01 r02
        Dim Row2 As Vector3 'r10 r11 r12
        Dim Row3 As Vector3 'r20 r21 r22
    End Structure
    Public Structure Vector3
        Dim x As Double 'first member
        Dim y As Double 'second member
        Dim z As Double 'third member
    End Structure
    Dim a As Double
    Dim CurLoc As String
    Dim OrbiterLoc As String
    Dim path As String
    Dim pathtest As String
    ''' <summary>
    ''' Key and kind ("S", "P" or "M") of the body picked in SearchStars_Dialog, used to pick the
    ''' table and the WHERE value.
    ''' </summary>
    Dim Body_ID As String
    Dim Body_Type As String

    ''' <summary>
    ''' Stores the install folder, the simulator folder, the database path and the string that is
    ''' passed to the star dialog as MultiStar_In.
    ''' </summary>
    Public Sub New(ByVal Current_Loc_In As String, ByVal Orbiter_Loc_In As String, ByVal Path_In As String, ByVal PathTest_In As String)
        InitializeComponent()

        CurLoc = Current_Loc_In 'Set Query variables
        OrbiterLoc = Orbiter_Loc_In
        path = Path_In
        pathtest = PathTest_In
    End Sub


    ''' <summary>
    ''' Val turns text that is not numeric into 0, so blank fields give zero mass or radius rather
    ''' than an error.
    ''' </summary>
    Private Sub CalcParams_Click(sender As Object, e As EventArgs) Handles CalcParams.Click
        Dim Ecc2 As Double
        Dim Inc As Double = Val(OrbitInc.Text) * ToRadian
        Dim LAN As Double = Val(OrbitLAN.Text) * ToRadian
        a = Val(OrbitSMA.Text)
        'Find the M
        M = Val(BodyMass.Text)
        'find µ or G*M
        µ = G * M
        'Find r
        r = Val(BodyRadius.Text) + Val(OrbitHeight.Text)
        'Calculate Specific Orbital Energy
        Dim SpecEnergy As Double = -µ / (2 * a)
        ' Uses l squared = r*µ, so the radicand reduces to 1 - r/a; r = a gives 0, and r larger
        ' than a gives NaN, which the next line turns into 0.
        Dim l As Double = Sqrt(r * µ)
        Ecc2 = Sqrt(1 + 2 * SpecEnergy * l ^ 2 / (µ ^ 2)) 'Calculate Eccentricity
        If Double.IsNaN(Ecc2) = True Then Ecc2 = 0
        Dim b As Double = a * Sqrt(1 - Ecc2 ^ 2) 'Calculate Semi-minor axis
        ' Vis-viva speed at distance r; needs a >= r/2, which OrbitSMA_exit keeps by refusing a
        ' below r. Example: µ = 4e14, r = a = 8e6 gives sqrt(4e14 / 8e6) ≈ 7071 m/s.
        v = Sqrt(µ * (2 / r - 1 / a)) 'Calculate velovity
        ' Shifts the entered LAN back by a quarter turn and wraps it into 0..2π; an entry of 90°
        ' becomes 0 and an entry of 0° becomes 3π/2 ≈ 4.712.
        LAN = NormAngle(LAN - Math.PI / 2)

        Dim LanRot As Matrix3
        Dim IncRot As Matrix3 = FillZRot(Inc)
        LanRot = FillYRot(LAN)
        ' MMUL gives IncRot × LanRot, whose Row1 is (cosI cosL, -sinI, cosI sinL) and Row3 is
        ' (-sinL, 0, cosL); Row1 and Row3 are perpendicular, so position and velocity always come
        ' out at right angles.
        LAN_Inc_Rot = MMUL(IncRot, LanRot)
        Euler_Rot = LAN_Inc_Rot
        ' With (r,0,0) and (0,0,v), MUL picks r*Row1 and v*Row3. Example: inclination 0 and LAN
        ' entered as 0° give RPOS (0, 0, -r) and RVEL (v, 0, 0).
        RPOS.x = r
        RPOS.y = 0
        RPOS.z = 0
        RVEL.x = 0
        RVEL.y = 0
        RVEL.z = v
        RPOS = MUL(RPOS, Euler_Rot)
        RVEL = MUL(RVEL, Euler_Rot)
        ' TriState.False turns off digit grouping, so the numbers hold no separators and the
        ' space-separated scenario lines stay parseable.
        RPOS_Out.Text = FormatNumber(RPOS.x, 2, , , TriState.False) & " " & FormatNumber(RPOS.y, 2, , , TriState.False) & " " & FormatNumber(RPOS.z, 2, , , TriState.False)
        RVEL_Out.Text = FormatNumber(RVEL.x, 2, , , TriState.False) & " " & FormatNumber(RVEL.y, 2, , , TriState.False) & " " & FormatNumber(RVEL.z, 2, , , TriState.False)
        ' Writing is offered only after this point, because ScenWrite_Click depends on r, µ, a and
        ' Euler_Rot set above.
        ScenWrite.Visible = True
    End Sub

    ''' <summary>
    ''' A cancelled dialog hides the element and write panels, so no write runs against a stale
    ''' scenario choice.
    ''' </summary>
    Private Sub GetScen_Click(sender As Object, e As EventArgs) Handles GetScen.Click
        Dim ScenDIalog As New Get_Scenario_Dialog
        ScenDIalog.OrbiterLoc = OrbiterLoc
        ScenDIalog.DirLoc = CurLoc
        If ScenDIalog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Module_Name.Text = ScenDIalog.Module_Out
            Ship_Name.Text = ScenDIalog.Ship_Out
            ScenName.Text = ScenDIalog.ScenFile
            PathName.Text = ScenDIalog.Path_Out
            If Module_Name.Text <> "" Then ElementBox.Visible = True
            ElementBox.Visible = True
        Else
            ElementBox.Visible = False
            ScenWrite.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each body type reads a different table, and each reader fills BodyRadius and BodyMass; any
    ''' other type, or a cancel, hides all three later panels.
    ''' </summary>
    Private Sub GetSys_Click(sender As Object, e As EventArgs) Handles GetSys.Click
        Dim StarDialog As New SearchStars_Dialog
        StarDialog.MultiStar_In = pathtest 'Find strings
        StarDialog.Path_In = path
        StarDialog.Orbiter_in = OrbiterLoc

        If StarDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Orbiting_Body.Text = StarDialog.Orbit_Body
            System_In.Text = StarDialog.System_Name
            Body_ID = StarDialog.System_ID
            Body_Type = StarDialog.System_Type
            starcoord = StarDialog.Location_Out
            Select Case Body_Type
                Case "S"
                    Starsql = "SELECT * FROM Stars"
                    ' Single quotes in the key are doubled so the value stays inside the SQL
                    ' string literal.
                    Starsql = Starsql + " WHERE STAR_COORD = '" & Replace(Body_ID, "'", "''") & "'"
                    ' Uses the Jet 4.0 OLE DB provider with the database file given to the
                    ' constructor.
                    con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
                    ShowStarData(Starsql, 0, con)
                    ScenarioBox.Visible = True
                Case "P"
                    Planetsql = "SELECT * FROM Planets"
                    Planetsql = Planetsql + " WHERE Planet_IDX = '" & Replace(Body_ID, "'", "''") & "'"
                    con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
                    ShowPlanetData(Planetsql, 0, con)
                    ScenarioBox.Visible = True
                Case "M"
                    Moonsql = "SELECT * FROM Moons"
                    Moonsql = Moonsql + " WHERE Moon_IDX = '" & Replace(Body_ID, "'", "''") & "'"
                    con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
                    ShowMoonData(Moonsql, 0, con)
                    ScenarioBox.Visible = True
                Case Else
                    ScenarioBox.Visible = False
                    ElementBox.Visible = False
                    ScenWrite.Visible = False
            End Select
        Else
            ScenarioBox.Visible = False
            ElementBox.Visible = False
            ScenWrite.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the first matching row, so the query must return at least one row; only radius and
    ''' mass are read, and AtmosLimit and the planet fields keep the values they already held.
    ''' </summary>
    Private Sub ShowStarData(ByVal sql As String, ByVal rownumber As Integer, _
     ByVal con As OleDb.OleDbConnection)


        ' The adapter is given an open connection, so the explicit Close below is what releases
        ' it.
        con.Open() 'open connection
        myStarAdapter = New OleDb.OleDbDataAdapter(sql, con)
        Stards = New DataSet ' declare a new Dataset because the old one may be populated 
        ' because we filled the data set with results of Starsql, refer to Stards.tables["Stars"]
        myStarAdapter.Fill(Stards, "Stars")
        ' fill the stards dataset

        BodyRadius.Text = Stards.Tables("Stars").Rows(rownumber).Item("Radius") 'Start populating fields
        BodyMass.Text = Stards.Tables("Stars").Rows(rownumber).Item("Mass")
        con.Close()
    End Sub

    ''' <summary>
    ''' Besides radius ("Size") and mass, stores the orbital and rotation values that GetOffset
    ''' later reads.
    ''' </summary>
    Private Sub ShowPlanetData(ByVal sql As String, ByVal rownumber As Integer, _
     ByVal con As OleDb.OleDbConnection)


        con.Open() 'open connection
        myPlanetAdapter = New OleDb.OleDbDataAdapter(sql, con)
        Planetds = New DataSet ' declare a new Dataset because the old one may be populated 
        ' because we filled the data set with results of Planetsql, refer to Planetds.tables["Planets"]
        myPlanetAdapter.Fill(Planetds, "Planets")
        ' fill the Planetds dataset

        BodyRadius.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Size") 'Start populating fields
        BodyMass.Text = Planetds.Tables("Planets").Rows(rownumber).Item("Mass")

        AtmosLimit = Val(Planetds.Tables("Planets").Rows(rownumber).Item("AtmAltLimit"))

        Obliquity = Val(Planetds.Tables("Planets").Rows(rownumber).Item("Obliquity"))
        PlanetLAN = Val(Planetds.Tables("Planets").Rows(rownumber).Item("LAN"))

        SidRealRot = Val(Planetds.Tables("Planets").Rows(rownumber).Item("SidRealRotPeriod"))
        SidRealOffset = Val(Planetds.Tables("Planets").Rows(rownumber).Item("SidRealOff"))
        Eccentricity = Val(Planetds.Tables("Planets").Rows(rownumber).Item("Eccentricty"))
        PlanetSMA = Val(Planetds.Tables("Planets").Rows(rownumber).Item("SemiMajorAxis"))
        con.Close()
    End Sub

    ''' <summary>
    ''' Moons supply only radius, mass and the atmosphere limit; the planet-only fields are left
    ''' unchanged.
    ''' </summary>
    Private Sub ShowMoonData(ByVal sql As String, ByVal rownumber As Integer, _
     ByVal con As OleDb.OleDbConnection)


        con.Open() 'open connection
        myMoonAdapter = New OleDb.OleDbDataAdapter(sql, con)
        Moonds = New DataSet ' declare a new Dataset because the old one may be populated 
        ' because we filled the data set with results of Moonsql, refer to Moonds.tables["Moons"]
        myMoonAdapter.Fill(Moonds, "Moons")
        ' fill the Moonds dataset

        BodyRadius.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Size") 'Start populating fields
        BodyMass.Text = Moonds.Tables("Moons").Rows(rownumber).Item("Mass")
        AtmosLimit = Val(Moonds.Tables("Moons").Rows(rownumber).Item("AtmAltLimit"))
        con.Close()
    End Sub
    ''' <summary>
    ''' Copies the scenario line by line into a new file and rewrites the system, date, reference
    ''' body, status and state-vector lines. Vessels other than the selected one are placed in turn
    ''' 50 m further out along the same direction.
    ''' </summary>
    Private Sub ScenWrite_Click(sender As Object, e As EventArgs) Handles ScenWrite.Click
        Dim ydate As Date
        Dim MJD_Input As Double
        Dim StartLog As Boolean = False
        Dim RC As Integer
        Dim Insert As String
        Dim InStream As System.IO.StreamReader
        Dim OutStream As System.IO.StreamWriter
        Dim LineIn As String
        Dim LineOut As String
        Dim XVal As Double
        Dim TempPos As Vector3
        Dim TempVel As Vector3
        Dim SMAtemp As Double

        ' Relies on Date_In holding text that converts to a Date, which Date_In_exit checks when
        ' the field is left; a box never visited is empty and, as there, means the current time.
        If Date_In.Text = "" Then Date_In.Text = FormatDateTime(Now(), DateFormat.GeneralDate)
        ' Implicit conversion from text; an unparseable value here throws.
        ydate = Date_In.Text
        ' Whole seconds since the Modified Julian Date epoch divided by 86400 give fractional
        ' days, so noon of a day adds 0.5.
        MJD_Input = DateDiff(DateInterval.Second, #11/17/1858#, ydate) / 86400

        RC = Len(PathName.Text)
        ' Drops the last four characters and appends "Mod.scn", so "Alpha.scn" becomes
        ' "AlphaMod.scn" beside the source; the name needs at least four characters.
        Insert = Mid(PathName.Text, 1, RC - 4) & "Mod.scn"
        InStream = My.Computer.FileSystem.OpenTextFileReader(PathName.Text)
        OutStream = My.Computer.FileSystem.OpenTextFileWriter(Insert, False)
        ' Starting radius for the other vessels; the first one is written at r + 50 and each later
        ' one 50 m further.
        XVal = r 'r is calculated earlier
        Do While InStream.EndOfStream = False
            ' A read failure ends the loop, and the lines already written are kept.
            Try
                LineIn = InStream.ReadLine()
            Catch ex As Exception
                Exit Do
            End Try
            ' Each test below may overwrite LineOut, and when several match, the last one wins.
            LineOut = LineIn 'save original line in case no changes are needed

            LineIn = Trim(LineIn) 'ready to evaluate, trim off extra spaces
            RC = Len(LineIn)

            ' Matching is by prefix on the trimmed line, so any line starting with these letters
            ' is rewritten with two-space indentation.
            If Mid(LineIn, 1, 6) = "System" Then
                LineOut = "  System " & System_In.Text
            End If
            If Mid(LineIn, 1, 8) = "Date MJD" Then
                LineOut = "  Date MJD  " & FormatNumber(MJD_Input, 10, , , TriState.False)
            End If
            If Mid(LineIn, 1, 3) = "REF" Then
                LineOut = "  REF " & Orbiting_Body.Text
            End If
            ' The selected vessel's header is "ship:module"; from here until a line starting with
            ' END, its state lines take the form's values.
            If LineIn = Ship_Name.Text & ":" & Module_Name.Text Then
                StartLog = True
            End If
            If Mid(LineIn, 1, 8) = "STATUS O" Then
                LineOut = "  STATUS Orbiting " & Orbiting_Body.Text
            End If
            If Mid(LineIn, 1, 8) = "STATUS L" Then
                LineOut = "  STATUS Landed " & Orbiting_Body.Text
            End If
            ' One ELEMENTS line becomes two lines. The RPOS line is written here, and the RVEL
            ' line is written by the shared WriteLine below. Inside the selected vessel's block
            ' they take the values shown in the form.
            If Mid(LineIn, 1, 8) = "ELEMENTS" And StartLog = True Then
                OutStream.WriteLine("  RPOS " & RPOS_Out.Text)
                LineOut = "  RVEL " & RVEL_Out.Text
            End If
            ' Other vessels get a position of XVal along Row1 of Euler_Rot and a vis-viva speed
            ' for XVal along Row3; the RPOS line is written at once and the RVEL line by the
            ' shared WriteLine.
            If Mid(LineIn, 1, 8) = "ELEMENTS" And StartLog = False Then
                XVal = XVal + 50
                TempPos.x = XVal
                TempPos.y = 0
                TempPos.z = 0
                TempPos = MUL(TempPos, Euler_Rot)
                LineOut = "  RPOS " & FormatNumber(TempPos.x, 2, , , TriState.False) & " " & FormatNumber(TempPos.y, 2, , , TriState.False) & " " & FormatNumber(TempPos.z, 2, , , TriState.False) 'RPOS
                OutStream.WriteLine(LineOut)
                ' Needs 2/XVal >= 1/a; once the added 50 m steps take XVal past 2a, the square
                ' root gives NaN.
                SMAtemp = Sqrt(µ * (2 / XVal - 1 / a))
                TempVel.x = 0
                TempVel.y = 0
                TempVel.z = SMAtemp
                TempVel = MUL(TempVel, Euler_Rot)
                LineOut = "  RVEL " & FormatNumber(TempVel.x, 2, , , TriState.False) & " " & FormatNumber(TempVel.y, 2, , , TriState.False) & " " & FormatNumber(TempVel.z, 2, , , TriState.False) 'RVEL

            End If
            ' Like the ELEMENTS case, but for a vessel already stored as separate RPOS and RVEL
            ' lines; the RVEL branch below reuses the XVal set here.
            If Mid(LineIn, 1, 4) = "RPOS" And StartLog = False Then
                XVal = XVal + 50
                TempPos.x = XVal
                TempPos.y = 0
                TempPos.z = 0
                TempPos = MUL(TempPos, Euler_Rot)
                LineOut = "  RPOS " & FormatNumber(TempPos.x, 2, , , TriState.False) & " " & FormatNumber(TempPos.y, 2, , , TriState.False) & " " & FormatNumber(TempPos.z, 2, , , TriState.False) 'RPOS
            End If
            If Mid(LineIn, 1, 4) = "RPOS" And StartLog = True Then
                LineOut = "  RPOS " & RPOS_Out.Text
            End If
            If Mid(LineIn, 1, 4) = "RVEL" And StartLog = True Then
                LineOut = "  RVEL " & RVEL_Out.Text
            End If
            If Mid(LineIn, 1, 4) = "RVEL" And StartLog = False Then
                SMAtemp = Sqrt(µ * (2 / XVal - 1 / a))
                TempVel.x = 0
                TempVel.y = 0
                TempVel.z = SMAtemp
                TempVel = MUL(TempVel, Euler_Rot)
                LineOut = "  RVEL " & FormatNumber(TempVel.x, 2, , , TriState.False) & " " & FormatNumber(TempVel.y, 2, , , TriState.False) & " " & FormatNumber(TempVel.z, 2, , , TriState.False) 'RVEL
            End If

            ' END closes only the selected vessel's block, so later vessels go back to the spaced
            ' placement.
            If Mid(LineIn, 1, 3) = "END" And StartLog = True Then
                StartLog = False
            End If
            ' BASE lines are left out of the copy; every other line is written once, changed or
            ' not.
            If Mid(LineIn, 1, 4) = "BASE" Then
                'Do nothing
            Else
                OutStream.WriteLine(LineOut)
            End If

        Loop

        InStream.Close() 'Process finished, dispose of used variables
        OutStream.Close()

    End Sub
    ''' <summary>
    ''' Runs on Leave; a refused value empties the box and puts the focus back so it must be entered
    ''' again.
    ''' </summary>
    Private Sub OrbitHeight_Exit(sender As Object, e As EventArgs) Handles OrbitHeight.Leave
        If IsNumeric(OrbitHeight.Text) = False Then
            MsgBox("Not a number, please re-enter.")
            OrbitHeight.Text = ""
            OrbitHeight.Focus()
            Exit Sub
        End If
        ' A height equal to the limit is refused too; while AtmosLimit is 0, zero and negative
        ' heights are refused.
        If Val(OrbitHeight.Text) <= AtmosLimit Then 'If the height is below the atmospheric Limit display warning.
            MsgBox("This orbit places the vessel within the Body's atmosphere, try again.")
            OrbitHeight.Text = ""
            OrbitHeight.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Euclidean length of the vector.
    ''' </summary>
    Private Function GetDistance(ByVal pos As Vector3) As Double
        Return Sqrt(pos.x ^ 2 + pos.y ^ 2 + pos.z ^ 2)
    End Function


    ''' <summary>
    ''' Standard product Mat1 × mat2: each result row is the matching Mat1 row spread over mat2's
    ''' columns.
    ''' </summary>
    Private Function MMUL(ByVal Mat1 As Matrix3, ByVal mat2 As Matrix3) As Matrix3
        Dim RetMat As Matrix3
        RetMat.Row1.x = Mat1.Row1.x * mat2.Row1.x + Mat1.Row1.y * mat2.Row2.x + Mat1.Row1.z * mat2.Row3.x
        RetMat.Row1.y = Mat1.Row1.x * mat2.Row1.y + Mat1.Row1.y * mat2.Row2.y + Mat1.Row1.z * mat2.Row3.y
        RetMat.Row1.z = Mat1.Row1.x * mat2.Row1.z + Mat1.Row1.y * mat2.Row2.z + Mat1.Row1.z * mat2.Row3.z

        RetMat.Row2.x = Mat1.Row2.x * mat2.Row1.x + Mat1.Row2.y * mat2.Row2.x + Mat1.Row2.z * mat2.Row3.x
        RetMat.Row2.y = Mat1.Row2.x * mat2.Row1.y + Mat1.Row2.y * mat2.Row2.y + Mat1.Row2.z * mat2.Row3.y
        RetMat.Row2.z = Mat1.Row2.x * mat2.Row1.z + Mat1.Row2.y * mat2.Row2.z + Mat1.Row2.z * mat2.Row3.z

        RetMat.Row3.x = Mat1.Row3.x * mat2.Row1.x + Mat1.Row3.y * mat2.Row2.x + Mat1.Row3.z * mat2.Row3.x
        RetMat.Row3.y = Mat1.Row3.x * mat2.Row1.y + Mat1.Row3.y * mat2.Row2.y + Mat1.Row3.z * mat2.Row3.y
        RetMat.Row3.z = Mat1.Row3.x * mat2.Row1.z + Mat1.Row3.y * mat2.Row2.z + Mat1.Row3.z * mat2.Row3.z
        Return RetMat
    End Function

    ''' <summary>
    ''' Transposes Mat1 and then multiplies as MUL does, so the result equals Mat1 applied to Vec1
    ''' as a column; for a rotation matrix this undoes MUL.
    ''' </summary>
    Private Function TMUL(ByVal Vec1 As Vector3, ByVal Mat1 As Matrix3) As Vector3
        Dim RetVal As Vector3
        Dim Mtemp As Matrix3
        Mtemp.Row1.x = Mat1.Row1.x
        Mtemp.Row2.x = Mat1.Row1.y
        Mtemp.Row3.x = Mat1.Row1.z

        Mtemp.Row1.y = Mat1.Row2.x
        Mtemp.Row2.y = Mat1.Row2.y
        Mtemp.Row3.y = Mat1.Row2.z

        Mtemp.Row1.z = Mat1.Row3.x
        Mtemp.Row2.z = Mat1.Row3.y
        Mtemp.Row3.z = Mat1.Row3.z

        RetVal.x = Vec1.x * Mtemp.Row1.x + Vec1.y * Mtemp.Row2.x + Vec1.z * Mtemp.Row3.x
        RetVal.y = Vec1.x * Mtemp.Row1.y + Vec1.y * Mtemp.Row2.y + Vec1.z * Mtemp.Row3.y
        RetVal.z = Vec1.x * Mtemp.Row1.z + Vec1.y * Mtemp.Row2.z + Vec1.z * Mtemp.Row3.z
        Return RetVal
    End Function

    ''' <summary>
    ''' Row vector times matrix, x*Row1 + y*Row2 + z*Row3; this is why RPOS picks Row1 and RVEL
    ''' picks Row3.
    ''' </summary>
    Private Function MUL(ByVal Vec1 As Vector3, ByVal Mat1 As Matrix3) As Vector3
        Dim RetVal As Vector3

        RetVal.x = Vec1.x * Mat1.Row1.x + Vec1.y * Mat1.Row2.x + Vec1.z * Mat1.Row3.x
        RetVal.y = Vec1.x * Mat1.Row1.y + Vec1.y * Mat1.Row2.y + Vec1.z * Mat1.Row3.y
        RetVal.z = Vec1.x * Mat1.Row1.z + Vec1.y * Mat1.Row2.z + Vec1.z * Mat1.Row3.z
        Return RetVal
    End Function

    ''' <summary>
    ''' Rotation about x; through MUL, (0,1,0) becomes (0, cos, -sin), so 90° sends it to (0, 0,
    ''' -1).
    ''' </summary>
    Private Function FillXRot(ByVal Ang As Double) As Matrix3
        Dim RetVal As Matrix3
        Dim CosAng As Double = Cos(Ang)
        Dim SinAng As Double = Sin(Ang)
        RetVal.Row1.x = 1
        RetVal.Row1.y = 0
        RetVal.Row1.z = 0
        RetVal.Row2.x = 0
        RetVal.Row2.y = CosAng
        RetVal.Row2.z = -SinAng
        RetVal.Row3.x = 0
        RetVal.Row3.y = SinAng
        RetVal.Row3.z = CosAng
        Return RetVal
    End Function

    ''' <summary>
    ''' Rotation about y; through MUL, (1,0,0) becomes (cos, 0, sin), so 90° sends it to (0, 0, 1).
    ''' </summary>
    Private Function FillYRot(ByVal Ang As Double) As Matrix3
        Dim RetVal As Matrix3
        Dim CosAng As Double = Cos(Ang)
        Dim SinAng As Double = Sin(Ang)
        RetVal.Row1.x = CosAng
        RetVal.Row1.y = 0
        RetVal.Row1.z = SinAng
        RetVal.Row2.x = 0
        RetVal.Row2.y = 1
        RetVal.Row2.z = 0
        RetVal.Row3.x = -SinAng
        RetVal.Row3.y = 0
        RetVal.Row3.z = CosAng
        Return RetVal
    End Function

    ''' <summary>
    ''' Rotation about z; through MUL, (1,0,0) becomes (cos, -sin, 0), so 90° sends it to (0, -1,
    ''' 0).
    ''' </summary>
    Private Function FillZRot(ByVal Ang As Double) As Matrix3
        Dim RetVal As Matrix3
        Dim CosAng As Double = Cos(Ang)
        Dim SinAng As Double = Sin(Ang)
        RetVal.Row1.x = CosAng
        RetVal.Row1.y = -SinAng
        RetVal.Row1.z = 0
        RetVal.Row2.x = SinAng
        RetVal.Row2.y = CosAng
        RetVal.Row2.z = 0
        RetVal.Row3.x = 0
        RetVal.Row3.y = 0
        RetVal.Row3.z = 1
        Return RetVal
    End Function

    ''' <summary>
    ''' Combines all three angles into one matrix; with all three at zero every cross term drops out
    ''' and the result is the identity.
    ''' </summary>
    Private Function FillEulerRot(ByVal LAN As Double, ByVal Inc As Double, ByVal AgP As Double) As Matrix3
        Dim RetVal As Matrix3
        Dim tCosAng As Double = Cos(LAN) 'LAN
        Dim tSinAng As Double = Sin(LAN)
        Dim CosInc As Double = Cos(Inc) 'Inclination
        Dim SinInc As Double = Sin(Inc)
        Dim CosAgP As Double = Cos(AgP) 'Argument of Preapsis
        Dim SinAgP As Double = Sin(AgP)
        RetVal.Row1.x = tCosAng * CosInc
        RetVal.Row1.y = CosAgP * SinInc + SinAgP * tSinAng * CosInc
        RetVal.Row1.z = SinAgP * SinInc - CosAgP * tSinAng * CosInc
        RetVal.Row2.x = -tCosAng * SinInc
        RetVal.Row2.y = CosAgP * CosInc - SinAgP * tSinAng * SinInc
        RetVal.Row2.z = SinAgP * CosInc + CosAgP * tSinAng * SinInc
        RetVal.Row3.x = tSinAng
        RetVal.Row3.y = -SinAgP * tCosAng
        RetVal.Row3.z = CosAgP * tCosAng
        Return RetVal
    End Function

    ''' <summary>
    ''' Reads the star's mass into M2 and uses it with the body mass M left by CalcParams_Click and
    ''' the planet fields from ShowPlanetData. The result is based on how far the planet has moved
    ''' along its orbit since the second epoch.
    ''' </summary>
    Private Function GetOffset() As Double  'Get Planet LAN Offset
        Starsql = "SELECT * FROM Stars"
        Starsql = Starsql + " WHERE STAR_COORD = '" & Replace(starcoord, "'", "''") & "'"
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        con.Open()
        myStarAdapter = New OleDb.OleDbDataAdapter(Starsql, con)
        Stards = New DataSet
        myStarAdapter.Fill(Stards, "Stars")
        ' Like the other readers, needs at least one row for starcoord.
        M2 = Val(Stards.Tables("Stars").Rows(0).Item("Mass"))
        con.Close()
        ' Seconds since the MJD epoch; Date_In must hold text that CDate accepts.
        Dim DateMJD As Double = DateDiff(DateInterval.Second, #11/17/1858#, CDate(Date_In.Text)) 'Get Datasin Seconds since Modified Julian OD
        Dim TMDead As Double = DateDiff(DateInterval.Second, #11/17/1858#, #1/1/2000#)
        ' A local that hides the field a, so the typed SMA is not changed here.
        Dim a As Double = PlanetSMA
        Dim b As Double = a * Math.Sqrt(1 - Eccentricity ^ 2)
        Dim e As Double
        Dim PerParam As Double
        Dim R3 As Double
        Dim PerN As Double
        Dim MJD_Offset As Double
        Dim Denom As Double
        Dim PerM As Double
        Dim OffsetDays As Double

        ' ((a-b)/(a+b))²; it is 0 for a circular orbit, where b = a.
        e = (a - b) ^ 2 / (a + b) ^ 2 'Find Param1
        PerParam = Int(3 * (1 + e / 4) + (1 / (1 - e / 4))) 'Find Param2

        ' For e = 0 the Int term is Int(3 + 1) = 4, so R3 = π(a+b) = 2πa, the circle's
        ' circumference.
        R3 = Math.PI / 4 * (a + b) * Int(3 * (1 + e / 4) + (1 / (1 - e / 4))) 'Find premeter Pro Round

        ' Kepler period 2π·sqrt(a³ / (G(M+M2))) in seconds; M is the form-wide body mass.
        PerN = 2 * Math.PI * Math.Sqrt(a ^ 3 / (G * (M + M2))) 'find precession period in seconds

        PerM = SidRealRot / PerN
        OffsetDays = DateMJD - TMDead 'Find Day offset from Precision Dead Epoch
        ' After at least one whole period, only the fraction of the current period is kept; before
        ' that, the raw ratio is used, which is negative for dates before the epoch. Example: 2.25
        ' periods gives 0.25.
        If Int((DateMJD - TMDead) / PerN) > 0 Then
            Denom = (DateMJD - TMDead) / PerN - Int((DateMJD - TMDead) / PerN)
        Else
            Denom = (DateMJD - TMDead) / PerN
        End If
        Dim Zmod As Double = Denom * 360
        ' The period fraction as an angle; 0.25 gives π/2.
        Dim NewAng As Double = Denom * 360 * ToRadian
        Dim ProR As Double 'planetary precession day count
        Dim ProOff As Double 'precession offset days
        Dim ProGon As Double

        ProR = SidRealRot / PerN
        ProOff = ProR * R3
        ' Radius on an ellipse with axes a and b at that angle; at π/2, Dr = b.
        Dim Dy As Double = a * Cos(NewAng)
        Dim Dx As Double = b * Sin(NewAng)
        Dim Dr As Double = Math.Sqrt(Dy ^ 2 + Dx ^ 2)
        ProGon = ProOff / Dr
        ' Works out to (SidRealRot/PerN)² × R3 / Dr × SidRealRot.
        MJD_Offset = PerM * ProGon * SidRealRot

        Return MJD_Offset 'return the number of seconds ahead the precession moves the LAN per second from the dead epoch.

    End Function

    ''' <summary>
    ''' Adds or subtracts 2π until the angle lies in 0..2π, both ends included. Example: -1 becomes
    ''' about 5.283.
    ''' </summary>
    Private Function NormAngle(ByVal Ang As Double) As Double
        While Ang > 2 * Math.PI Or Ang < 0
            If Ang > 2 * Math.PI Then Ang -= 2 * Math.PI
            If Ang < 0 Then Ang += 2 * Math.PI
        End While
        Return Ang
    End Function

    ''' <summary>
    ''' Empty means now; a text that cannot be read comes back as the sentinel date, which clears
    ''' the box and keeps the focus here.
    ''' </summary>
    Private Sub Date_In_exit(sender As Object, e As EventArgs) Handles Date_In.Leave
        If Date_In.Text = "" Then Date_In.Text = FormatDateTime(Now(), DateFormat.GeneralDate) 'Set date to Current date and time
        Dim TempDate As Date = TimeInTest(Date_In.Text)
        If TempDate = #1/1/1900 12:00:01 AM# Then
            Date_In.Text = ""
            Date_In.Focus()
        Else
            ' Writes the parsed Date back as text, so every accepted form ends up in one standard
            ' layout.
            Date_In.Text = TempDate
        End If
    End Sub

    ''' <summary>
    ''' An empty box becomes 0.00; otherwise the value must lie between -90 and 90, both ends
    ''' allowed.
    ''' </summary>
    Private Sub OrbitInc_Exit(sender As Object, e As EventArgs) Handles OrbitInc.Leave
        If OrbitInc.Text = "" Then
            OrbitInc.Text = FormatNumber(0, 2)
        Else
            If IsNumeric(OrbitInc.Text) = False Then
                MsgBox("Not a valid Inclination, please re-enter.")
                OrbitInc.Text = ""
                OrbitInc.Focus()
            Else
                If Val(OrbitInc.Text) < -90 Or Val(OrbitInc.Text) > 90 Then
                    MsgBox("Not a valid Inclination, please re-enter.")
                    OrbitInc.Text = ""
                    OrbitInc.Focus()
                Else
                    OrbitInc.Text = FormatNumber(Val(OrbitInc.Text), 2)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps a &gt;= body radius + height, which is r in CalcParams_Click, so the vis-viva root
    ''' there stays real.
    ''' </summary>
    Private Sub OrbitSMA_exit(sender As Object, e As EventArgs) Handles OrbitSMA.Leave
        If IsNumeric(OrbitSMA.Text) = False Then
            MsgBox("Not a number, please re-enter.")
            OrbitSMA.Text = ""
            OrbitSMA.Focus()
        Else
            If Val(OrbitSMA.Text) < Val(OrbitHeight.Text) + Val(BodyRadius.Text) Then
                MsgBox("SMA lower than orbit, please change.")
                OrbitSMA.Text = ""
                OrbitSMA.Focus()
            Else
                ' Whole metres with grouping off, so the later Val reads the full number and does
                ' not stop at a separator.
                OrbitSMA.Text = FormatNumber(Val(OrbitSMA.Text), 0, , , TriState.False)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Accepts anything IsDate accepts, or a compact string of 14 digits (month, day, four-digit
    ''' year, hour, minute, second) followed by AM/PM or just A/P. It returns the sentinel date on
    ''' failure.
    ''' </summary>
    Private Function TimeInTest(ByVal Time_In As String) As Date
        Dim OutDate As String
        ' Uppercasing lets lower-case am/pm match the A, P and M tests.
        Time_In = StrConv(Time_In, VbStrConv.Uppercase)
        If IsDate(Time_In) = True Then
            TimeInTest = CDate(Time_In)
        Else
            ' The 16-character form is rebuilt as "MM/DD/YYYY HH:MM:SS xM".
            If IsNumeric(Mid(Time_In, 1, 14)) And Len(Time_In) = 16 And (Mid(Time_In, 15, 1) = "A" Or Mid(Time_In, 15, 1) = "P") And Mid(Time_In, 16, 1) = "M" Then
                OutDate = (Mid(Time_In, 1, 2) & "/" & Mid(Time_In, 3, 2) & "/" & Mid(Time_In, 5, 4) & " " & Mid(Time_In, 9, 2) & ":" & Mid(Time_In, 11, 2) & ":" & Mid(Time_In, 13, 2) & " " & Mid(Time_In, 15, 2))
                ' Tested again as typed text, so an impossible month or day is refused, not thrown.
                TimeInTest = TimeInTest(OutDate)
            Else
                ' The 15-character form has only A or P, so an "M" is appended before the same
                ' test.
                If IsNumeric(Mid(Time_In, 1, 14)) And Len(Time_In) = 15 And (Mid(Time_In, 15, 1) = "A" Or Mid(Time_In, 15, 1) = "P") Then
                    OutDate = (Mid(Time_In, 1, 2) & "/" & Mid(Time_In, 3, 2) & "/" & Mid(Time_In, 5, 4) & " " & Mid(Time_In, 9, 2) & ":" & Mid(Time_In, 11, 2) & ":" & Mid(Time_In, 13, 2) & " " & Mid(Time_In, 15, 1) & "M")
                    TimeInTest = TimeInTest(OutDate)
                Else
                    MsgBox("Not a valid Log Number, use MM/DD/YYY HH:MM:SS xM or MMDDYYYYHHMMSSxM")
                    TimeInTest = #1/1/1900 12:00:01 AM#
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Accepts 0 up to but not including 360 and shows the value with two decimals.
    ''' </summary>
    Private Sub OrbitLAN_Exit(sender As Object, e As EventArgs) Handles OrbitLAN.Leave
        If IsNumeric(OrbitLAN.Text) = False Then
            MsgBox("Not a number, please re-enter.")
            OrbitLAN.Text = ""
            OrbitLAN.Focus()
        Else
            If Val(OrbitLAN.Text) < 0 Or Val(OrbitLAN.Text) >= 360 Then
                MsgBox("Must be greater than or equal to 0 and less than 360")
                OrbitLAN.Text = ""
                OrbitLAN.Focus()
            Else
                OrbitLAN.Text = FormatNumber(Val(OrbitLAN.Text), 2)
            End If
        End If
    End Sub
End Class

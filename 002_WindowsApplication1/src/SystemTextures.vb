' Edits two texture tables, Planet_Names and Moon_Names, in an Access database opened through the
' Jet OLE DB provider, and checks each texture name against a .tex file under a chosen root
' folder. At startup the form reads the root folder and the database path from
' MultiStarOrbiter.ini, found in the directory passed to the constructor. When that root holds
' orbiter.exe, Open_File counts both tables and fills the fixed label grids. Editing is driven by
' button visibility: ModRec or AddRec starts a session, the find buttons load matching rows, Next
' and Prev page through them, and SaveButn or CancelBtn returns to the idle state. Each database
' step opens the shared connection, works through a fresh adapter and dataset, and closes it
' again, while a radio button picks the planet or moon table.
Imports System.Data.OleDb

Public Class SystemTextures
    Dim openFileDialog1 As New OpenFileDialog()
    Public path As String = ""                   ' this will show the chosen file
    Dim pathtest As String = ""                  ' use to test the safe file name
    ''' <summary>
    ''' Open_File replaces this with a connection that carries the connection string; until then it
    ''' has none, so every handler that opens it relies on Open_File having run, at startup or from
    ''' Open.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Shared by both tables' saves; each save builds a new one over its own freshly filled
    ''' adapter, so the generated INSERT or UPDATE matches the table just read.
    ''' </summary>
    Private combuilder As OleDbCommandBuilder
    Private PlanetTexsql As String
    Private PlanetTexcmd As OleDbCommand
    Private PlanetTexds As DataSet
    Private myPlanetTexAdapter As OleDbDataAdapter
    Private CurntPlanetTex As Integer
    ''' <summary>
    ''' PlanetTexCount and MoonTexCount hold whole-table row counts and seed new record numbers,
    ''' while PlanetCount and MoonCount hold only the match count of the last find and bound the
    ''' paging.
    ''' </summary>
    Private PlanetTexCount As Integer
    Private PlanetCount As Integer
    ''' <summary>
    ''' Index into the rows of the last find result, not the whole table; the paging handlers keep
    ''' it between 0 and PlanetCount - 1.
    ''' </summary>
    Private PRow As Integer
    Private MoonTexsql As String
    Private MoonTexcmd As OleDbCommand
    Private MoonTexds As DataSet
    Private myMoonTexAdapter As OleDbDataAdapter
    Private CurntMoonTex As Integer
    Private MoonCount As Integer
    Private MoonTexCount As Integer
    ''' <summary>
    ''' Moon counterpart of PRow, bounded by MoonCount - 1.
    ''' </summary>
    Private MRow As Integer
    Dim FolderBrowserDialog1 As New FolderBrowserDialog
    Private OrbiterRootPath As String
    Private OrbiterConf As String = "\Config\"
    Private OrbiterMesh As String = "\Meshes\"
    Private OrbiterScenarios As String = "\Scenarios\"
    ''' <summary>
    ''' Joined between the root folder and the texture name when SaveButn looks for the .tex file.
    ''' </summary>
    Private OrbiterTextures As String = "\Textures\"
    ''' <summary>
    ''' True from AddRec until a save or cancel finishes; tells SaveButn to insert a new row instead
    ''' of editing an existing one.
    ''' </summary>
    Dim add_on As Boolean
    ''' <summary>
    ''' Folder passed to the constructor; the settings file is looked up there, and it is shown as
    ''' the root when the configured root has no orbiter.exe.
    ''' </summary>
    Dim CurDir As String

    ''' <summary>
    ''' Builds the form and loads settings before the form is shown; SystemTextures_Load repeats the
    ''' same steps when the form loads, so on success the database is read twice.
    ''' </summary>
    Public Sub New(ByVal Directory_In As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        DataBasePath.Text = Directory_In
        CurDir = Directory_In
        ' The editing panels stay hidden until a root folder holding orbiter.exe is confirmed.
        GroupBox4.Visible = False
        GroupBox5.Visible = False
        GroupBox6.Visible = False
        Dim SettingsFound As Integer = 0

        Dim SettingsFile As IO.StreamReader
        Dim x_log As Integer = 0
        Dim line_log As String = ""
        Try
            ' The settings file must sit in Directory_In; if it can't be opened, the panels stay
            ' hidden and the user has to pick the folder and the database by hand.
            SettingsFile = My.Computer.FileSystem.OpenTextFileReader(CurDir & "\MultiStarOrbiter" & ".ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try
        ' Scans for the two section headers and takes the line after each one as its value. The
        ' loop ends once both are found or after four passes, so "header, value, header, value" is
        ' read in two passes, but a header placed further down is never reached.
        While SettingsFound < 2
            line_log = SettingsFile.ReadLine
            If line_log = "[Orbiter Root Directory]" Then
                OrbiterRootPath = SettingsFile.ReadLine
                RootPathText.Text = OrbiterRootPath
                SettingsFound += 1
            End If
            If line_log = "[MultiStarOrbiter Root Directory]" Then
                ' Open_File uses this value unchanged as the Jet data source, so it has to name
                ' the .mdb file itself, not only its folder.
                path = SettingsFile.ReadLine
                DataBasePath.Text = path
                SettingsFound += 1
            End If
            x_log += 1
            If x_log > 3 Then
                Exit While
            End If
        End While
        SettingsFile.Close()
        ' A missing root header leaves OrbiterRootPath as Nothing, which concatenates as empty, so
        ' the test looks for "\orbiter.exe" and fails.
        If System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe") = False Then
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            RootPathText.Text = CurDir
        Else
            RootPathText.Text = OrbiterRootPath
            ' Data is loaded before the panels are shown, so the label grids are already filled
            ' when they appear.
            Open_File()
            GroupBox4.Visible = True
            GroupBox5.Visible = True
            '--- Make all but first rec button invisible ---
            PrevButn.Visible = False
            Label65.Visible = False
            FindNButn.Visible = False
            Label67.Visible = False
            SaveButn.Visible = False
            Label69.Visible = False
            FindTButn.Visible = False
            Label68.Visible = False
            NextButn.Visible = False
            Label66.Visible = False
            CancelBtn.Visible = False
        End If
        ModRec.Focus()
    End Sub

    ''' <summary>
    ''' Runs when the form first loads, after the constructor. It resets the root text to the
    ''' "C:\Orbiter" default, then repeats the settings read with the CurDir that the constructor
    ''' stored.
    ''' </summary>
    Private Sub SystemTextures_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RootPathText.Text = "C:\Orbiter"
        GroupBox4.Visible = False
        GroupBox5.Visible = False
        GroupBox6.Visible = False
        Dim SettingsFound As Integer = 0

        Dim SettingsFile As IO.StreamReader
        Dim x_log As Integer = 0
        Dim line_log As String = ""
        Try
            SettingsFile = My.Computer.FileSystem.OpenTextFileReader(CurDir & "\MultiStarOrbiter" & ".ini")
        Catch ex As Exception
            MsgBox("MultiStarOrbiter.ini not in the startup directory for this application")
            MsgBox("Manually select the directories and database file.")
            Exit Sub
        End Try
        While SettingsFound < 2
            line_log = SettingsFile.ReadLine
            If line_log = "[Orbiter Root Directory]" Then
                OrbiterRootPath = SettingsFile.ReadLine
                RootPathText.Text = OrbiterRootPath
                SettingsFound += 1
            End If
            If line_log = "[MultiStarOrbiter Root Directory]" Then
                path = SettingsFile.ReadLine
                DataBasePath.Text = path
                SettingsFound += 1
            End If
            x_log += 1
            If x_log > 3 Then
                Exit While
            End If
        End While
        SettingsFile.Close()
        If System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe") = False Then
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            RootPathText.Text = CurDir
        Else
            RootPathText.Text = OrbiterRootPath
            Open_File()
            GroupBox4.Visible = True
            GroupBox5.Visible = True
            '--- Make all but first rec button invisible ---
            PrevButn.Visible = False
            Label65.Visible = False
            FindNButn.Visible = False
            Label67.Visible = False
            SaveButn.Visible = False
            Label69.Visible = False
            FindTButn.Visible = False
            Label68.Visible = False
            NextButn.Visible = False
            Label66.Visible = False
            CancelBtn.Visible = False
        End If
        ModRec.Focus()
    End Sub

    ''' <summary>
    ''' Lets the user pick the database by hand; the file is opened only if TestPath accepts the
    ''' full path and the bare file name.
    ''' </summary>
    Private Sub Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open.Click

        openFileDialog1.Title = "Please Select a File"
        openFileDialog1.InitialDirectory = path
        openFileDialog1.Filter = _
            "All files (*.*)|*.*|Database files (*.mdb)|*.mdb"
        ' FilterIndex is 1-based, so 2 preselects the "*.mdb" entry of the filter list.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True
        ' On cancel, path and pathtest keep their earlier values. With a path from the settings
        ' file and no earlier pick, pathtest is still empty, so TestPath rejects it.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            path = openFileDialog1.FileName
            pathtest = openFileDialog1.SafeFileName
            DataBasePath.Text = path
        End If
        If TestPath(path, pathtest) = 2 Then
            Exit Sub
        End If
        Open_File()
    End Sub

    ''' <summary>
    ''' Loads the whole table given by sql and copies Planet_Nbr and Planet_Type from nine
    ''' consecutive rows, starting at rownumber, into label pairs 0 to 8. The table must hold at
    ''' least rownumber + 9 rows, e.g. nine rows for rownumber 0, or the row index throws. The find
    ''' handlers only return planets numbered above 9.
    ''' </summary>
    Private Sub ShowPlanetTexData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)
        myPlanetTexAdapter = New OleDbDataAdapter(sql, con)
        PlanetTexds = New DataSet
        myPlanetTexAdapter.Fill(PlanetTexds, "Planet_Names")

        ' Field values arrive as Object and are converted to text by late binding, so a DBNull
        ' field throws here.
        Planet_Nbr_0.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber)("Planet_Nbr")
        Planet_Type_0.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber)("Planet_Type")
        Planet_Nbr_1.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 1)("Planet_Nbr")
        Planet_Type_1.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 1)("Planet_Type")
        Planet_Nbr_2.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 2)("Planet_Nbr")
        Planet_Type_2.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 2)("Planet_Type")
        Planet_Nbr_3.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 3)("Planet_Nbr")
        Planet_Type_3.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 3)("Planet_Type")
        Planet_Nbr_4.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 4)("Planet_Nbr")
        Planet_Type_4.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 4)("Planet_Type")
        Planet_Nbr_5.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 5)("Planet_Nbr")
        Planet_Type_5.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 5)("Planet_Type")
        Planet_Nbr_6.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 6)("Planet_Nbr")
        Planet_Type_6.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 6)("Planet_Type")
        Planet_Nbr_7.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 7)("Planet_Nbr")
        Planet_Type_7.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 7)("Planet_Type")
        Planet_Nbr_8.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 8)("Planet_Nbr")
        Planet_Type_8.Text = PlanetTexds.Tables("Planet_Names").Rows(rownumber + 8)("Planet_Type")
    End Sub

    ''' <summary>
    ''' Same pattern as ShowPlanetTexData for Moon_Names, with 23 label pairs for rows rownumber to
    ''' rownumber + 22, so the table needs at least rownumber + 23 rows. The moon finds only return
    ''' numbers above 23.
    ''' </summary>
    Private Sub ShowMoonTexData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)
        myMoonTexAdapter = New OleDbDataAdapter(sql, con)
        MoonTexds = New DataSet
        myMoonTexAdapter.Fill(MoonTexds, "Moon_Names")

        Moon_Nbr_0.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber)("Moon_Nbr")
        Moon_Type_0.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber)("Moon_Type")
        Moon_Nbr_1.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 1)("Moon_Nbr")
        Moon_Type_1.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 1)("Moon_Type")
        Moon_Nbr_2.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 2)("Moon_Nbr")
        Moon_Type_2.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 2)("Moon_Type")
        Moon_Nbr_3.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 3)("Moon_Nbr")
        Moon_Type_3.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 3)("Moon_Type")
        Moon_Nbr_4.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 4)("Moon_Nbr")
        Moon_Type_4.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 4)("Moon_Type")
        Moon_Nbr_5.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 5)("Moon_Nbr")
        Moon_Type_5.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 5)("Moon_Type")
        Moon_Nbr_6.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 6)("Moon_Nbr")
        Moon_Type_6.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 6)("Moon_Type")
        Moon_Nbr_7.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 7)("Moon_Nbr")
        Moon_Type_7.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 7)("Moon_Type")
        Moon_Nbr_8.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 8)("Moon_Nbr")
        Moon_Type_8.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 8)("Moon_Type")
        Moon_Nbr_9.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 9)("Moon_Nbr")
        Moon_Type_9.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 9)("Moon_Type")
        Moon_Nbr_10.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 10)("Moon_Nbr")
        Moon_Type_10.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 10)("Moon_Type")
        Moon_Nbr_11.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 11)("Moon_Nbr")
        Moon_Type_11.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 11)("Moon_Type")
        Moon_Nbr_12.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 12)("Moon_Nbr")
        Moon_Type_12.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 12)("Moon_Type")
        Moon_Nbr_13.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 13)("Moon_Nbr")
        Moon_Type_13.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 13)("Moon_Type")
        Moon_Nbr_14.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 14)("Moon_Nbr")
        Moon_Type_14.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 14)("Moon_Type")
        Moon_Nbr_15.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 15)("Moon_Nbr")
        Moon_Type_15.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 15)("Moon_Type")
        Moon_Nbr_16.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 16)("Moon_Nbr")
        Moon_Type_16.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 16)("Moon_Type")
        Moon_Nbr_17.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 17)("Moon_Nbr")
        Moon_Type_17.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 17)("Moon_Type")
        Moon_Nbr_18.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 18)("Moon_Nbr")
        Moon_Type_18.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 18)("Moon_Type")
        Moon_Nbr_19.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 19)("Moon_Nbr")
        Moon_Type_19.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 19)("Moon_Type")
        Moon_Nbr_20.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 20)("Moon_Nbr")
        Moon_Type_20.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 20)("Moon_Type")
        Moon_Nbr_21.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 21)("Moon_Nbr")
        Moon_Type_21.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 21)("Moon_Type")
        Moon_Nbr_22.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 22)("Moon_Nbr")
        Moon_Type_22.Text = MoonTexds.Tables("Moon_Names").Rows(rownumber + 22)("Moon_Type")

    End Sub

    ''' <summary>
    ''' Runs a COUNT(*) command whose connection must already be open and returns the result as
    ''' text. The scalar passes through an Integer, so 12 comes back as "12", and callers turn it
    ''' back into a number with CInt or by assignment.
    ''' </summary>
    Private Shared Function GetTexCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String
        Dim numrows As Integer
        numrows = cmd.ExecuteScalar
        Return numrows
    End Function

    ''' <summary>
    ''' Worked case: picking "C:\Data\other.mdb" gives pathtest "other.mdb", which differs from the
    ''' expected name and yields 2, so Open_Click stops before Open_File.
    ''' </summary>
    Private Shared Function TestPath(ByVal path As String, ByVal pathtest As String) As Integer
        '''' check for the right file before opening'''
        ' return values mean 1: file name is o.k.; 2: change file, its not MultiStarOrbiter.mdb
        TestPath = 1
        If path = "" Then
            MsgBox("No file selected")
            TestPath = 2
        Else
            If pathtest <> "MultiStarOrbiter.mdb" Then
                MsgBox("Not an MultiStarOrbiter file")
                TestPath = 2
            End If
        End If
    End Function

    ''' <summary>
    ''' Starts a modify session: the find buttons appear and AddRec is hidden. The input boxes are
    ''' cleared and left editable, so the user can type a record number for FindNButn or a
    ''' texture-name prefix for FindTButn.
    ''' </summary>
    Private Sub ModRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModRec.Click
        CancelBtn.Visible = True
        SaveButn.Visible = False
        Label69.Visible = False
        PrevButn.Visible = False
        Label66.Visible = False
        NextButn.Visible = False
        Label65.Visible = False
        FindNButn.Visible = True
        Label67.Visible = True
        FindTButn.Visible = True
        Label68.Visible = True
        Nbr_In.ReadOnly = False
        AddRec.Visible = False
        Nbr_In.Text = ""
        Type_In.Text = ""
    End Sub

    ''' <summary>
    ''' Starts an add session. The number box is filled and locked, only Save and Cancel are
    ''' offered, ModRec is hidden so the session can't switch mode, and add_on makes SaveButn insert
    ''' a row.
    ''' </summary>
    Private Sub AddRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRec.Click
        SaveButn.Visible = True
        Label69.Visible = True
        CancelBtn.Visible = True
        ModRec.Visible = False
        Nbr_In.ReadOnly = True
        If PlanetRadio.Checked = True Then
            ' A new number is the row count plus one, e.g. 12 rows gives 13. Open_File sets the
            ' count from the table and each saved insert raises it.
            Nbr_In.Text = PlanetTexCount + 1
        End If

        If MoonRadio.Checked = True Then
            Nbr_In.Text = MoonTexCount + 1
        End If
        add_on = True
    End Sub

    ''' <summary>
    ''' Checks the texture name, then writes the input boxes into the table chosen by the radio
    ''' button: it inserts when add_on is set and edits otherwise. Finally it returns the panel to
    ''' its idle state.
    ''' </summary>
    Private Sub SaveButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButn.Click
        ' The texture is looked up as root + "\Textures\" + name + ".tex", e.g. "C:\Orbiter" and
        ' "abc" give "C:\Orbiter\Textures\abc.tex". An empty name is left to the check below.
        If System.IO.File.Exists(OrbiterRootPath & OrbiterTextures & Type_In.Text.Trim & ".tex") = False And Type_In.Text <> "" Then
            MsgBox("Texture " & Type_In.Text.Trim & ".txt not found in Orbiter Textures Directory")
            Exit Sub
        End If

        ' An empty name reaches this check because the file test above skips that case.
        If Type_In.Text = "" Then
            MsgBox("Must have a Texture Name")
            Exit Sub
        Else

            If PlanetRadio.Checked = True Then
                ' Fills the whole table again, not the find result, so the command builder sees
                ' the full schema, including the key it needs to generate INSERT and UPDATE
                ' statements.
                If con.State = ConnectionState.Closed Then con.Open()
                PlanetTexsql = "SELECT * FROM Planet_Names"
                ' The record number maps to a row index one lower, e.g. Nbr 12 edits Rows(11); the
                ' edit path relies on row n - 1 holding record n.
                Dim i1 As Integer = Nbr_In.Text - 1
                myPlanetTexAdapter = New OleDbDataAdapter(PlanetTexsql, con)
                PlanetTexds = New DataSet
                myPlanetTexAdapter.Fill(PlanetTexds, "Planet_Names")

                combuilder = New OleDbCommandBuilder(myPlanetTexAdapter)
                ' Brackets quote table and column names in the generated commands.
                combuilder.QuotePrefix = "["
                combuilder.QuoteSuffix = "]"

                If add_on = True Then
                    Dim rNew As DataRow
                    rNew = PlanetTexds.Tables("Planet_Names").NewRow

                    rNew("Planet_Nbr") = Nbr_In.Text.Trim
                    rNew("Planet_Type") = Type_In.Text.Trim
                    PlanetTexds.Tables("Planet_Names").Rows.Add(rNew)
                    ' The count rises along with the insert, e.g. saving number 13 takes the count
                    ' from 12 to 13, so the next AddRec offers 14.
                    PlanetTexCount = PlanetTexCount + 1
                Else
                    PlanetTexds.Tables("Planet_Names").Rows(i1)("Planet_Nbr") = Nbr_In.Text.Trim
                    PlanetTexds.Tables("Planet_Names").Rows(i1)("Planet_Type") = Type_In.Text.Trim
                    PlanetTexds.GetChanges()
                    ' Makes the builder generate its UPDATE from the filled table's schema before
                    ' Update runs.
                    combuilder.GetUpdateCommand()
                End If

                Try
                    ' Update picks the command by row state, sending an INSERT for the added row
                    ' or an UPDATE for the edited one.
                    myPlanetTexAdapter.Update(PlanetTexds, "Planet_Names")


                Catch ex As Exception
                    ' The handler returns with Save and Cancel still shown and the connection
                    ' still open; Cancel_It closes the connection.
                    MsgBox("Can not update file because " & ex.Message)
                    Exit Sub

                End Try
                con.Close()
            End If

            ' Mirrors the planet branch against Moon_Names and its Moon_Nbr and Moon_Type columns.
            If MoonRadio.Checked = True Then
                If con.State = ConnectionState.Closed Then con.Open()
                MoonTexsql = "SELECT * FROM Moon_Names"
                Dim i1 As Integer = Nbr_In.Text - 1
                myMoonTexAdapter = New OleDbDataAdapter(MoonTexsql, con)
                MoonTexds = New DataSet
                myMoonTexAdapter.Fill(MoonTexds, "Moon_Names")

                combuilder = New OleDbCommandBuilder(myMoonTexAdapter)
                combuilder.QuotePrefix = "["
                combuilder.QuoteSuffix = "]"


                If add_on = True Then
                    Dim rNew As DataRow
                    rNew = MoonTexds.Tables("Moon_Names").NewRow

                    rNew("Moon_Nbr") = Nbr_In.Text.Trim
                    rNew("Moon_Type") = Type_In.Text.Trim
                    MoonTexds.Tables("Moon_Names").Rows.Add(rNew)
                    MoonTexCount = MoonTexCount + 1
                Else
                    MoonTexds.Tables("Moon_Names").Rows(i1)("Moon_Nbr") = Nbr_In.Text.Trim
                    MoonTexds.Tables("Moon_Names").Rows(i1)("Moon_Type") = Type_In.Text.Trim
                    MoonTexds.GetChanges()
                    combuilder.GetUpdateCommand()
                End If
                Try
                    myMoonTexAdapter.Update(MoonTexds, "Moon_Names")


                Catch ex As Exception
                    MsgBox("Can not update file because " & ex.Message)
                    Exit Sub

                End Try
                con.Close()
            End If

            SaveButn.Visible = False
            Label69.Visible = False
            ModRec.Visible = True

        End If
        '---- Make all but first rec button invisible ---
        PrevButn.Visible = False
        ' Same idle state as Cancel_It, except for the connection, which each branch has already
        ' closed after its update.
        Label66.Visible = False
        NextButn.Visible = False
        Label65.Visible = False
        FindTButn.Visible = False
        Label68.Visible = False
        FindNButn.Visible = False
        Label67.Visible = False
        CancelBtn.Visible = False
        SaveButn.Visible = False
        Label69.Visible = False
        Nbr_In.Text = ""
        Type_In.Text = ""
        AddRec.Visible = True
        ModRec.Visible = True
        add_on = False
        Nbr_In.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Looks up one record by number in the table chosen by the radio button, shows it with the
    ''' number locked, and offers Save. Val takes the leading number of the text, e.g. "12abc" gives
    ''' 12 and "abc" gives 0.
    ''' </summary>
    Private Sub FindNButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNButn.Click
        CancelBtn.Visible = True
        FindTButn.Visible = False
        Label68.Visible = False
        FindNButn.Visible = False
        Label67.Visible = False
        SaveButn.Visible = True
        Label69.Visible = True
        If PlanetRadio.Checked = True Then
            ' Planet numbers below 10 are refused before any query and end the session; the query
            ' repeats the same bound.
            If Val(Nbr_In.Text) < 10 Then
                Cancel_It()
                Exit Sub
            End If
            If con.State = ConnectionState.Closed Then con.Open()
            ' Val returns a Double that is written straight into the SQL text, e.g. input 12 gives
            ' "Planet_Nbr = 12".
            PlanetTexcmd = New OleDbCommand("SELECT COUNT(*) FROM Planet_Names Where (Planet_Nbr = " & Val(Nbr_In.Text) & ") AND (Planet_Nbr > 9)", con)
            PlanetCount = GetTexCount(con, PlanetTexcmd)
            PlanetTexsql = "SELECT * FROM Planet_Names Where (Planet_Nbr = " & Val(Nbr_In.Text) & ") AND (Planet_Nbr > 9)"
            myPlanetTexAdapter = New OleDbDataAdapter(PlanetTexsql, con)
            PlanetTexds = New DataSet

            Try
                myPlanetTexAdapter.Fill(PlanetTexds, "Planet_Names")
            Catch ex As Exception
                ' A failed Fill, such as a query the database rejects, ends the session with a
                ' message instead of an unhandled exception.
                MsgBox("Object not found")
                SaveButn.Visible = False
                Label69.Visible = False
                ModRec.Visible = True
                FindNButn.Visible = False
                Label67.Visible = False
                Nbr_In.Text = ""
                Type_In.Text = ""
                con.Close()
                Exit Sub
            End Try

            ' The count query, not Fill, decides whether a match exists. Fill with no rows does
            ' not throw; with no match Cancel_It puts the panel back to its idle state.
            If PlanetCount > 0 Then
                Nbr_In.Text = PlanetTexds.Tables("Planet_Names").Rows(0)("Planet_Nbr")
                Type_In.Text = PlanetTexds.Tables("Planet_Names").Rows(0)("Planet_Type")
            Else
                Cancel_It()
            End If
            Nbr_In.ReadOnly = True
            con.Close()
        End If

        If MoonRadio.Checked = True Then
            ' Moons use the same scheme with a lower bound of 24, which leaves out the first 23
            ' numbers.
            If Val(Nbr_In.Text) < 24 Then
                Cancel_It()
                Exit Sub
            End If
            If con.State = ConnectionState.Closed Then con.Open()
            MoonTexcmd = New OleDbCommand("SELECT COUNT(*) FROM Moon_Names Where (Moon_Nbr = " & Val(Nbr_In.Text) & ") AND (Moon_Nbr > 23)", con)
            MoonCount = GetTexCount(con, MoonTexcmd)
            MoonTexsql = "SELECT * FROM Moon_Names Where (Moon_Nbr = " & Val(Nbr_In.Text) & ") AND (Moon_Nbr > 23)"
            myMoonTexAdapter = New OleDbDataAdapter(MoonTexsql, con)
            MoonTexds = New DataSet
            Try
                myMoonTexAdapter.Fill(MoonTexds, "Moon_Names")
            Catch ex As Exception
                MsgBox("Object not found")
                SaveButn.Visible = False
                Label69.Visible = False
                ModRec.Visible = True
                FindNButn.Visible = False
                Label67.Visible = False
                Nbr_In.Text = ""
                Type_In.Text = ""
                con.Close()
                Exit Sub
            End Try
            If MoonCount > 0 Then
                Nbr_In.Text = MoonTexds.Tables("Moon_Names").Rows(0)("Moon_Nbr")
                Type_In.Text = MoonTexds.Tables("Moon_Names").Rows(0)("Moon_Type")
            Else
                Cancel_It()
            End If
            Nbr_In.ReadOnly = True
            con.Close()
        End If
    End Sub

    ''' <summary>
    ''' Finds records whose type starts with the typed text and shows the first one; with more than
    ''' one match it enables paging. The prefix becomes a LIKE pattern, e.g. "Ear" becomes "Ear%",
    ''' and an empty box gives "%", which matches every record above the number bound.
    ''' </summary>
    Private Sub FindTButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindTButn.Click
        CancelBtn.Visible = True
        FindTButn.Visible = False
        Label68.Visible = False
        FindNButn.Visible = False
        Label67.Visible = False
        SaveButn.Visible = True
        Label69.Visible = True
        ' Both counts are cleared so that the paging test at the end sees only the table that was
        ' searched.
        MoonCount = 0
        PlanetCount = 0
        If PlanetRadio.Checked = True Then
            If con.State = ConnectionState.Closed Then con.Open()
            PlanetTexcmd = New OleDbCommand("SELECT COUNT(*) FROM Planet_Names Where (Planet_Type LIKE ?) AND (Planet_Nbr > 9)", con)
            ' OLE DB binds ? placeholders by position, not by name, so the count command and the
            ' adapter's select command each get their own copy of the value.
            PlanetTexcmd.Parameters.AddWithValue("@Type", Type_In.Text.Trim & "%")
            PlanetCount = GetTexCount(con, PlanetTexcmd)
            PlanetTexsql = "SELECT * FROM Planet_Names Where (Planet_Type LIKE ?) AND (Planet_Nbr > 9)"
            myPlanetTexAdapter = New OleDbDataAdapter(PlanetTexsql, con)
            myPlanetTexAdapter.SelectCommand.Parameters.AddWithValue("@Type", Type_In.Text.Trim & "%")
            PlanetTexds = New DataSet
            Try
                myPlanetTexAdapter.Fill(PlanetTexds, "Planet_Names")
            Catch ex As Exception
                MsgBox("Object not found")
                SaveButn.Visible = False
                Label69.Visible = False
                ModRec.Visible = True
                FindNButn.Visible = False
                Label67.Visible = False
                Nbr_In.Text = ""
                Type_In.Text = ""
                con.Close()
                Exit Sub
            End Try
            Nbr_In.ReadOnly = True
            If PlanetCount > 0 Then
                Nbr_In.Text = PlanetTexds.Tables("Planet_Names").Rows(0)("Planet_Nbr")
                Type_In.Text = PlanetTexds.Tables("Planet_Names").Rows(0)("Planet_Type")
            Else
                Cancel_It()
            End If
            con.Close()
        End If

        If MoonRadio.Checked = True Then
            If con.State = ConnectionState.Closed Then con.Open()
            MoonTexcmd = New OleDbCommand("SELECT COUNT(*) FROM Moon_Names Where (Moon_Type LIKE ?) AND (Moon_Nbr > 23)", con)
            MoonTexcmd.Parameters.AddWithValue("@Type", Type_In.Text.Trim & "%")
            MoonCount = GetTexCount(con, MoonTexcmd)
            MoonTexsql = "SELECT * FROM Moon_Names Where (Moon_Type LIKE ?) AND (Moon_Nbr > 23)"
            myMoonTexAdapter = New OleDbDataAdapter(MoonTexsql, con)
            myMoonTexAdapter.SelectCommand.Parameters.AddWithValue("@Type", Type_In.Text.Trim & "%")
            MoonTexds = New DataSet
            Try
                myMoonTexAdapter.Fill(MoonTexds, "Moon_Names")
            Catch ex As Exception
                MsgBox("Object not found")
                SaveButn.Visible = False
                Label69.Visible = False
                ModRec.Visible = True
                FindNButn.Visible = False
                Label67.Visible = False
                Nbr_In.Text = ""
                Type_In.Text = ""
                con.Close()
                Exit Sub
            End Try
            Nbr_In.ReadOnly = True
            If MoonCount > 0 Then
                Nbr_In.Text = MoonTexds.Tables("Moon_Names").Rows(0)("Moon_Nbr")
                Type_In.Text = MoonTexds.Tables("Moon_Names").Rows(0)("Moon_Type")
            Else
                Cancel_It()
            End If
            con.Close()
        End If
        ' Paging starts at row 0, so only Next is shown, and Prev appears once NextButn moves past
        ' the first row. Both indices reset because only the searched table's index will be used.
        If MoonCount > 1 Or PlanetCount > 1 Then
            PRow = 0
            MRow = 0
            NextButn.Visible = True
            Label66.Visible = True
            FindTButn.Visible = False
            Label68.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Steps back one row in the last find result, never below 0. It then sets the buttons by
    ''' position: both in the middle, only Next on the first row, only Prev on the last. With 3
    ''' matches, moving from row 2 to row 1 shows both.
    ''' </summary>
    Private Sub PrevButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevButn.Click
        If PlanetRadio.Checked = True Then
            If PRow > 0 Then
                PRow = PRow - 1
            End If
            If PRow > 0 And PRow < PlanetCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            If PRow = 0 And PRow < PlanetCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = False
                Label65.Visible = False
            End If
            If PRow > 0 And PRow = PlanetCount - 1 Then
                NextButn.Visible = False
                Label66.Visible = False
                PrevButn.Visible = True
                Label65.Visible = True
            End If

            ' PlanetTexds still holds the FindTButn result here, so PRow indexes the matches, not
            ' the whole table.
            Nbr_In.Text = PlanetTexds.Tables("Planet_Names").Rows(PRow)("Planet_Nbr")
            Type_In.Text = PlanetTexds.Tables("Planet_Names").Rows(PRow)("Planet_Type")
        End If

        If MoonRadio.Checked = True Then
            If MRow > 0 Then
                MRow = MRow - 1
            End If
            If MRow > 0 And MRow < MoonCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            If MRow = 0 And MRow < MoonCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = False
                Label65.Visible = False
            End If
            If MRow > 0 And MRow = MoonCount - 1 Then
                NextButn.Visible = False
                Label66.Visible = False
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            Nbr_In.Text = MoonTexds.Tables("Moon_Names").Rows(MRow)("Moon_Nbr")
            Type_In.Text = MoonTexds.Tables("Moon_Names").Rows(MRow)("Moon_Type")
        End If
    End Sub

    ''' <summary>
    ''' Steps forward one row, never past count - 1, using the same visibility rules as PrevButn.
    ''' With 3 matches, going from row 0 to 1 shows both buttons and going from row 1 to 2 hides
    ''' Next.
    ''' </summary>
    Private Sub NextButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButn.Click
        If PlanetRadio.Checked = True Then
            If PRow < PlanetCount - 1 Then
                PRow = PRow + 1
            End If
            If PRow > 0 And PRow < PlanetCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            If PRow = 0 And PRow < PlanetCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = False
                Label65.Visible = False
            End If
            If PRow > 0 And PRow = PlanetCount - 1 Then
                NextButn.Visible = False
                Label66.Visible = False
                PrevButn.Visible = True
                Label65.Visible = True
            End If

            Nbr_In.Text = PlanetTexds.Tables("Planet_Names").Rows(PRow)("Planet_Nbr")
            Type_In.Text = PlanetTexds.Tables("Planet_Names").Rows(PRow)("Planet_Type")
        End If

        If MoonRadio.Checked = True Then
            If MRow < MoonCount - 1 Then
                MRow = MRow + 1
            End If
            If MRow > 0 And MRow < MoonCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            If MRow = 0 And MRow < MoonCount - 1 Then
                NextButn.Visible = True
                Label66.Visible = True
                PrevButn.Visible = False
                Label65.Visible = False
            End If
            If MRow > 0 And MRow = MoonCount - 1 Then
                NextButn.Visible = False
                Label66.Visible = False
                PrevButn.Visible = True
                Label65.Visible = True
            End If
            Nbr_In.Text = MoonTexds.Tables("Moon_Names").Rows(MRow)("Moon_Nbr")
            Type_In.Text = MoonTexds.Tables("Moon_Names").Rows(MRow)("Moon_Type")
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the root folder, starting from the text box value, and accepts it only if
    ''' orbiter.exe is there. It shows the editing panels but loads no data; the database still
    ''' comes from the settings file or from Open.
    ''' </summary>
    Private Sub SelectPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPath.Click
        OrbiterRootPath = RootPathText.Text
        FolderBrowserDialog1.Reset()
        FolderBrowserDialog1.SelectedPath = OrbiterRootPath
        FolderBrowserDialog1.Description = "Navigate to the Orbiter root folder"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' On cancel, OrbiterRootPath keeps the text box value, which is then checked the same
            ' way.
            OrbiterRootPath = FolderBrowserDialog1.SelectedPath
        End If
        If System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe") = False Then
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            RootPathText.Text = "C:\Orbiter"
        Else
            RootPathText.Text = OrbiterRootPath
            GroupBox4.Visible = True
            GroupBox5.Visible = True
            '--- Make all but first rec button invisible ---
            PrevButn.Visible = False
            Label65.Visible = False
            FindNButn.Visible = False
            Label67.Visible = False
            SaveButn.Visible = False
            Label69.Visible = False
            FindTButn.Visible = False
            Label68.Visible = False
            NextButn.Visible = False
            Label66.Visible = False
            CancelBtn.Visible = False
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ModRec.Focus()
        Cancel_It()
    End Sub

    ''' <summary>
    ''' Returns the panel to its idle state: only AddRec and ModRec are offered, the inputs are
    ''' cleared and editable, and add_on is off. It also closes the connection if a handler left it
    ''' open, e.g. after a failed save.
    ''' </summary>
    Private Sub Cancel_It()
        PrevButn.Visible = False
        Label66.Visible = False
        NextButn.Visible = False
        Label65.Visible = False
        FindTButn.Visible = False
        Label68.Visible = False
        FindNButn.Visible = False
        Label67.Visible = False
        SaveButn.Visible = False
        Label69.Visible = False
        Nbr_In.Text = ""
        Type_In.Text = ""
        Nbr_In.ReadOnly = False
        AddRec.Visible = True
        ModRec.Visible = True
        If con.State = ConnectionState.Open Then con.Close()
        add_on = False
        CancelBtn.Visible = False
    End Sub

    ''' <summary>
    ''' Creates a new connection to the file in path, reads both row counts, and fills both label
    ''' grids from row 0. AddRec later uses these counts to seed new record numbers.
    ''' </summary>
    Private Sub Open_File()
        con = New OleDbConnection
        ' path must be the full .mdb file path; it is placed inside single quotes in the
        ' connection string.
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        If con.State = ConnectionState.Closed Then con.Open()
        PlanetTexcmd = New OleDbCommand("SELECT Count(*) FROM Planet_Names", con)
        MoonTexcmd = New OleDbCommand("SELECT Count(*) FROM Moon_Names", con)
        PlanetTexsql = "SELECT * FROM Planet_Names"
        MoonTexsql = "SELECT * FROM Moon_Names"
        ' Each count is read before its grid is filled; both reads share the one open connection,
        ' which is closed once both grids are done.
        PlanetTexCount = CInt(GetTexCount(con, PlanetTexcmd))
        ShowPlanetTexData(PlanetTexsql, 0, con)
        MoonTexCount = CInt(GetTexCount(con, MoonTexcmd))
        ShowMoonTexData(MoonTexsql, 0, con)
        con.Close()
        GroupBox6.Visible = True
        ' Clears any pending add, so a save after reopening edits a record rather than inserting
        ' one.
        add_on = False
    End Sub

End Class

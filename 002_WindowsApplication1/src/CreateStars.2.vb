Imports System.Data.OleDb
Imports System.Math

Partial Public Class CreateStars
    Inherits System.Windows.Forms.Form

    Dim openFileDialog1 As New OpenFileDialog()
    Public path As String = ""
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
    Private VenusDist As Double = 108210000000.0
    Private MoonDist As Double = 2548885638.0
    Private SolarMass As Double = 1.9891E+30
    Private SolarRadius As Double = 696342000.0
    Private EarthMass As Double = 5.9736E+24

    Private MaxStars As Integer = 1
    Private MaxPlanet As Integer = 12
    Private MaxMoon As Integer = 67

    Private con As New OleDbConnection(Nothing)

    Dim LSun As Double = 4.72
    ''' <summary>
    ''' One astronomical unit in metres.
    ''' </summary>
    Dim Astro_Unit As Double = 149597870700.0

    Public Sub New(ByVal Directory_In As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim fs As System.IO.StreamReader
        Dim RootPath As String
        Dim XICount As Integer

        Dim danger As New OleDbDataAdapter
        Dim ds As New DataSet

        ' Shows the startup folder until the ini file supplies the database path.
        DatabasePath.Text = Directory_In
        CurDir = Directory_In

        ProgressBox1.BackColor = System.Drawing.Color.MediumSpringGreen
        ProgressBox1.Text = "Waiting"

        ' Option Strict is off, so the Integer is turned into text implicitly.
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
            ' Leaving here skips the database query, so the stellar type list stays empty until a
            ' database is chosen with Open.
            Exit Sub
        End Try

        ' Ends once both headings are found or after four passes, so both headings must sit near
        ' the top of the file. A matched heading uses up an extra line for its value.
        Do While XICount < 2

            RootPath = fs.ReadLine
            If RootPath = "[Orbiter Root Directory]" Then
                OrbiterRootPath = fs.ReadLine
                XICount = XICount + 1
            End If
            If RootPath = "[MultiStarOrbiter Root Directory]" Then
                path = fs.ReadLine
                Dim z As Integer = Len(path)
                ' Keeps only the last 20 characters of the path. The Max guard stops the start
                ' index from dropping below 1 for short paths. A 25-character path starts at 6 and
                ' keeps characters 6 to 25; a 10-character path starts at 1 and keeps all 10.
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
            ' Later lookups under the Orbiter folder fall back to this application's startup
            ' folder.
            OrbiterRootPath = CurDir
        End If

        con = New OleDbConnection(Nothing)
        ' The path is wrapped in single quotes so a folder name with spaces stays one data source
        ' value for the Jet provider.
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        con.Open()
        ' Sorting in the query gives the list its order, since the ComboBox shows rows in table
        ' order.
        sql = "SELECT * FROM Star_Data ORDER BY Stellar_Type"
        danger = New OleDbDataAdapter(sql, con)
        danger.Fill(ds, "Star_Data")
        danger.Dispose()
        con.Close()

        ' The DataSet holds the rows after the connection closes, so the list does not need an
        ' open connection.
        StellarTypeComboBox.DataSource = ds.Tables("Star_Data")

        Me.StellarTypeComboBox.ValueMember = "Stellar_Type"
        Me.StellarTypeComboBox.DisplayMember = "Stellar_Type"

    End Sub

    ''' <summary>
    ''' This runs after the constructor, which has already set CurDir. It reads the ini file again
    ''' and resets path to the ini value, but it does not query the database.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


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
        ' FilterIndex counts from 1, so this picks the *.mdb filter.
        openFileDialog1.FilterIndex = 2
        ' Puts the process working directory back after the dialog closes, so relative paths
        ' resolve as before.
        openFileDialog1.RestoreDirectory = True
        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            path = openFileDialog1.FileName
            ' Here pathtest is the bare file name, not the last 20 characters of the full path as
            ' when it comes from the ini file.
            pathtest = openFileDialog1.SafeFileName
            DatabasePath.Text = path

        End If

    End Sub

End Class

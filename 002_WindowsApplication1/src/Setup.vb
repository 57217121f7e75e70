''' <summary>
''' A setup dialog lets the user choose the MultiStarOrbiter database file and the Orbiter root
''' folder, then saves both to an ini file. GetData_Click checks both choices and sets SaveIt only
''' when both pass. CloseIt_Click writes the ini only when SaveIt is set. The directory passed to
''' the constructor is kept in CurDir, which both restores the root text box after a bad folder
''' choice and sets where the ini is written.
''' </summary>
Public Class Setup
    Private openFileDialog1 As New OpenFileDialog()
    Private FolderBrowserDialog1 As New FolderBrowserDialog
    Public path As String = ""
    Private pathtest As String = ""
    Private OrbiterRootPath As String
    Private OutFileExt As String = "\MultiStarOrbiter.ini"
    Private OutFile As String = ""

    Private SaveIt As Boolean
    Private CurDir As String

    Public Sub New(ByVal Directory_In As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RootPathText.Text = Directory_In
        CurDir = Directory_In

    End Sub


    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataBasePath.Text = RootPathText.Text & "\MultiStarOrbiter.mdb"
        SaveIt = False
    End Sub

    Private Sub GetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetData.Click
        Dim TestResult As Integer
        ' SaveIt is cleared first, so any failed check below leaves the dialog unable to save.
        SaveIt = False

        path = DataBasePath.Text

        'Below I create the OPEN FILE command
        openFileDialog1.Title = "Please Select a File"
        'I set the directory
        openFileDialog1.InitialDirectory = path
        openFileDialog1.Filter = "All files (*.*)|*.*|Database files (*.mdb)|*.mdb"
        ' FilterIndex is 1-based, so 2 preselects the .mdb filter.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True


        If (openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            path = openFileDialog1.FileName
            pathtest = openFileDialog1.SafeFileName

            DataBasePath.Text = path

        End If

        ' If the dialog was cancelled, path keeps the text box value and pathtest keeps the last
        ' picked name. On first use that name is empty, so a cancel fails with "Not an
        ' MultiStarOrbiter file". After an earlier valid pick, a cancel passes.
        TestResult = TestPath(path, pathtest)
        If TestResult = 2 Then
            DataBasePath.Text = RootPathText.Text & "\MultiStarOrbiter.mdb"
            Return
        End If

        OrbiterRootPath = RootPathText.Text
        FolderBrowserDialog1.Reset()
        FolderBrowserDialog1.SelectedPath = OrbiterRootPath
        FolderBrowserDialog1.Description = "Navigate to the Orbiter root folder"

        If (FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            OrbiterRootPath = FolderBrowserDialog1.SelectedPath
        End If

        ' A folder is accepted only if it contains orbiter.exe. If the folder dialog was
        ' cancelled, the text box value is checked instead.
        If Not (System.IO.File.Exists(OrbiterRootPath & "\orbiter.exe")) Then
            MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
            RootPathText.Text = CurDir
            Exit Sub
        End If

        RootPathText.Text = OrbiterRootPath

        'OK, Ready to write this stuff out
        SaveIt = True
    End Sub

    Private Sub CloseIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseIt.Click

        If SaveIt Then

            ' The ini goes into the starting directory, not into the chosen Orbiter root.
            OutFile = CurDir & OutFileExt

            Dim objWriter As System.IO.StreamWriter
            Dim myException As System.Exception

            Try
                ' False overwrites any existing file rather than appending to it.
                objWriter = My.Computer.FileSystem.OpenTextFileWriter(OutFile, False)
            Catch myException
                MsgBox("Orbiter Directory not found: " & CurDir)
                Exit Sub
            End Try

            objWriter.WriteLine("[Orbiter Root Directory]")
            objWriter.WriteLine(RootPathText.Text.Trim)
            objWriter.WriteLine("[MultiStarOrbiter Root Directory]")
            objWriter.WriteLine(DataBasePath.Text.Trim)
            objWriter.WriteLine("[Current Location]")
            objWriter.WriteLine("505050")
            objWriter.WriteLine("[Destination Location]")
            objWriter.WriteLine("505050")


            objWriter.Close()

            Me.Close()
        Else
            MsgBox("Invaldid selections, try again")
        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when the path is non-empty and the bare file name exactly matches
    ''' MultiStarOrbiter.mdb, and 2 otherwise. The match is case-sensitive, so multistarorbiter.mdb
    ''' is rejected.
    ''' </summary>
    Private Shared Function TestPath(ByVal path As String, ByVal pathtest As String) As Integer
        Dim ReturnVal As Integer
        ReturnVal = 1
        If path = "" Then
            MsgBox("No file selected")
            ReturnVal = 2
        ElseIf pathtest <> "MultiStarOrbiter.mdb" Then
            MsgBox("Not an MultiStarOrbiter file")
            ReturnVal = 2
        End If
        Return ReturnVal
    End Function
End Class

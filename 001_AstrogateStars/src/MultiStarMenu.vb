Imports System.IO
Public Class MultiStarMenu

    Private CurDir As String
    Public path As String = ""
    Private pathtest As String = ""
    Private OrbiterRootPath As String
    Private CurLoc As String
    Private DestLoc As String
    Private TestLoc As String
    Private EndLoc As String

    Private OutFileExt As String = "\MultiStarOrbiter.ini"
    Private OutFile As String = ""

    Private Sub CreateSys_Click(sender As System.Object, e As System.EventArgs) Handles CreateSys.Click

        ' The dialog is seeded with the text boxes' current values, so it opens on whatever the
        ' user last confirmed or loaded.
        Dim NewSys As Astrogate_Dialog
        NewSys = New Astrogate_Dialog

        NewSys.CurCoord = Curnt_Coord.Text()
        NewSys.DestCoord = Dest_Coord.Text()

        If NewSys.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' CurLoc and DestLoc are updated only on OK, so only confirmed choices are saved.
            Curnt_Coord.Text() = NewSys.CurCoord()
            CurLoc = NewSys.CurCoord()
            Dest_Coord.Text() = NewSys.DestCoord()
            DestLoc = NewSys.DestCoord()
        End If
        NewSys.Dispose()

    End Sub

    Private Sub EditSys_Click(sender As System.Object, e As System.EventArgs) Handles EditSys.Click
        ' Only the destination can change here; the current location, the shortened path and both
        ' root paths are passed in as read-only context.
        Dim EditSys As SearchStars_Dialog
        EditSys = New SearchStars_Dialog

        EditSys.Location_In = Curnt_Coord.Text()
        EditSys.Location_Out = Dest_Coord.Text()
        EditSys.MultiStar_In = pathtest
        EditSys.Path_In = path
        EditSys.Orbiter_in = OrbiterRootPath

        If EditSys.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dest_Coord.Text() = EditSys.Location_Out()
            DestLoc = EditSys.Location_Out()
        End If
        EditSys.Dispose()

    End Sub

    Private Sub MultiStarMenu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' CurDir must be set before TestFiles runs, because GetINI and the close handler build the
        ' ini path from it.
        Environment.CurrentDirectory = My.Computer.FileSystem.CurrentDirectory
        Dim InitialRoot As DirectoryInfo
        InitialRoot = New DirectoryInfo(".")
        CurDir = InitialRoot.FullName

        TestFiles()

    End Sub

    ''' <summary>
    ''' The ini is rewritten only when either location differs from the value GetINI loaded, so
    ''' closing without changes leaves the file untouched.
    ''' </summary>
    Private Sub MultiStarMenu_Close(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosing

        Dim outfile1 As StreamWriter

        OutFile = CurDir & OutFileExt
        ' If no ini was loaded, TestLoc and EndLoc stay Nothing; both compare equal to an unset
        ' CurLoc and DestLoc, so nothing is written.
        If (TestLoc <> CurLoc) Or (EndLoc <> DestLoc) Then
            Try
                outfile1 = My.Computer.FileSystem.OpenTextFileWriter(OutFile, False)
            Catch ex As Exception
                MsgBox("Orbiter Directory not found: " & CurDir)
                Exit Sub
            End Try
            ' The header-then-value order here matches what GetINI expects, so the file can be
            ' read back on the next load.
            outfile1.WriteLine("[Orbiter Root Directory]")
            outfile1.WriteLine(OrbiterRootPath)
            outfile1.WriteLine("[MultiStarOrbiter Root Directory]")
            outfile1.WriteLine(path)
            outfile1.WriteLine("[Current Location]")
            outfile1.WriteLine(CurLoc)
            outfile1.WriteLine("[Destination Location]")
            outfile1.WriteLine(DestLoc)
            outfile1.Close()
        End If

    End Sub

    Private Sub GetINI()

        Dim I As Integer = 0
        Dim str1 As String
        Dim infile1 As StreamReader
        Dim J As Integer = 0

        infile1 = My.Computer.FileSystem.OpenTextFileReader(CurDir & "\MultiStarOrbiter.ini")

        ' Each pass reads one line and, on a known header, also the value line under it. The loop
        ' ends when four sections are found or after six passes, so a file missing a section
        ' cannot loop forever.
        Do While I < 4
            str1 = infile1.ReadLine
            If str1 = "[Orbiter Root Directory]" Then
                OrbiterRootPath = infile1.ReadLine()
                I = I + 1
            End If
            If str1 = "[MultiStarOrbiter Root Directory]" Then
                path = infile1.ReadLine()
                Dim TempLen As Integer = Len(path)
                ' Keeps the last 20 characters of the path. A 30-character path gives characters
                ' 11 to 30; a shorter one is kept whole, as the Max keeps Mid's start index at 1.
                pathtest = Mid(path, Math.Max(TempLen - 19, 1), 20)
                I = I + 1
            End If
            If str1 = "[Current Location]" Then
                CurLoc = infile1.ReadLine()
                I = I + 1
            End If
            If str1 = "[Destination Location]" Then
                DestLoc = infile1.ReadLine()
                I = I + 1
            End If
            J = J + 1
            If J > 5 Then Exit Do
        Loop

        infile1.Close()
        Curnt_Coord.Text() = CurLoc
        Dest_Coord.Text() = DestLoc
        ' These copies are the baseline that the close handler compares against to decide whether
        ' to save.
        TestLoc = CurLoc
        EndLoc = DestLoc

    End Sub

    ''' <summary>
    ''' The two menu buttons are shown only when the ini exists and both stored paths check out.
    ''' </summary>
    Private Sub TestFiles()

        If File.Exists(CurDir & "\MultiStarOrbiter.ini") Then
            GetINI()
            ' On either failed check the bad path falls back to CurDir and the sub exits early,
            ' leaving the buttons' visibility as it was.
            If Not File.Exists(path) Then
                MsgBox("MultiStarOrbiter database not found: " & path)
                path = CurDir
                Exit Sub
            End If
            If Not File.Exists(OrbiterRootPath & "\orbiter.exe") Then
                MsgBox("Orbiter Directory not found: " & OrbiterRootPath)
                OrbiterRootPath = CurDir
                Exit Sub
            End If
            Label2.Visible = True
            CreateSys.Visible = True
            Label3.Visible = True
            EditSys.Visible = True
        Else
            Label2.Visible = False
            CreateSys.Visible = False
            Label3.Visible = False
            EditSys.Visible = False
        End If

    End Sub

    Private Sub VesselConf_Click(sender As System.Object, e As System.EventArgs) Handles VesselConf.Click

        Dim VesselSet As SetVessel
        VesselSet = New SetVessel(CurDir, OrbiterRootPath, path, pathtest)
        ' The menu is hidden while the modal vessel dialog runs and shown again once that dialog
        ' returns.
        Me.Hide()
        VesselSet.ShowDialog()
        Me.Show()
        VesselSet.Dispose()

    End Sub
End Class

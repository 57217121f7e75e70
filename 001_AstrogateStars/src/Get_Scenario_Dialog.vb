''' <summary>
''' Dialog form that lets a user pick a scenario file and one ship listed in it. OrbiterLoc must be
''' set before GetScen is clicked, because the file picker opens at that root plus path and filters
''' by the current scenario name. The GetScen handler reads the chosen file line by line and offers
''' each ship in the ships section. It leaves the accepted ship and module in text boxes, which
''' Ship_Out, Module_Out, Path_Out and ScenFile read back. OK and Cancel report the outcome through
''' DialogResult.
''' </summary>
Public Class Get_Scenario_Dialog
    ''' <summary>
    ''' Appended to OrbiterLoc with no separator added, so the root is expected without a trailing
    ''' backslash: "C:\Sim" gives "C:\Sim\Scenarios".
    ''' </summary>
    Public path As String = "\Scenarios"
    Private OrbiterRootPath As String

    ''' <summary>
    ''' Only stored and returned through DirLoc; the file picker does not use it.
    ''' </summary>
    Private CurDir As String
    Public Property ScenFile() As String
        Get
            ' Trimmed on read, so leading or trailing spaces in the box are dropped.
            ScenFile = Trim(ScenName.Text)
        End Get
        Set(ByVal ScenFileName As String)
            ScenName.Text = ScenFileName
        End Set
    End Property

    Public Property DirLoc() As String
        Get
            DirLoc = CurDir
        End Get
        Set(ByVal DirName As String)
            CurDir = DirName
        End Set
    End Property

    Public Property OrbiterLoc() As String
        Get
            OrbiterLoc = OrbiterRootPath
        End Get
        Set(ByVal OrbiterDir As String)
            OrbiterRootPath = OrbiterDir
        End Set
    End Property

    Public Property Ship_Out() As String
        Get
            Ship_Out = ShipName.Text
        End Get
        Set(ByVal ShipOut As String)
            ShipName.Text = ShipOut
        End Set
    End Property

    Public Property Module_Out() As String
        Get
            Module_Out = ModuleName.Text
        End Get
        Set(ByVal ModOut As String)
            ModuleName.Text = ModOut
        End Set
    End Property

    Public Property Path_Out() As String
        Get
            Path_Out = FullPath.Text
        End Get
        Set(ByVal PathOut As String)
            FullPath.Text = PathOut
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing makes ShowDialog return OK to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub GetScen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetScen.Click
        Dim Ls As String
        Dim iLine As Integer
        Dim sLine As String
        Dim i As Integer
        Dim L As Integer
        Dim ScanShip As Boolean
        ScanShip = False
        ' A chosen file's name is taken without its extension, so a second click lists it again.
        Ls = Trim(System.IO.Path.GetFileNameWithoutExtension(ScenName.Text))
        OpenFileDialog1.Title = "Please Select a File"
        OpenFileDialog1.InitialDirectory = OrbiterRootPath & path
        ' Both patterns are prefixed with the current scenario name, so "Mission1.scn" gives
        ' "Mission1*.*" and "Mission1*.scn".
        OpenFileDialog1.Filter = "All files (*.*)|" & Ls & "*.*|" & "Scenario files (*.scn)|" & Ls & "*.scn"
        ' Filter indexes count from 1, so 2 preselects the scenario pattern.
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' SafeFileName keeps the extension but no folder; the full path goes to FullPath and
            ' is what the reader opens.
            ScenName.Text = OpenFileDialog1.SafeFileName

            FullPath.Text = OpenFileDialog1.FileName
            Dim tr = My.Computer.FileSystem.OpenTextFileReader(FullPath.Text)
            Do Until tr.EndOfStream
                Try
                    sLine = Trim(tr.ReadLine())
                Catch ex As Exception
                    Exit Sub
                End Try

                L = Len(sLine)
                ' Only the first colon on a line can prompt, because declining clears ScanShip and
                ' accepting leaves the loop. For example, "GL-01:DeltaGlider" gives ship "GL-01"
                ' and module "DeltaGlider".
                For i = 1 To L
                    ' A colon splits a ship line into the ship name before it and the module after
                    ' it. BEGIN_SHIPS or END sets ScanShip, and declining a ship or END_SHIPS clears
                    ' it, so the declined ship's block is skipped until its END.
                    If Mid(sLine, i, 1) = ":" And ScanShip Then
                        ShipName.Text = Mid(sLine, 1, i - 1)
                        ' Passing L as the length is more than remains, so Mid returns the rest of
                        ' the line.
                        ModuleName.Text = Mid(sLine, i + 1, L)
                        iLine = MsgBox("Use this ship?", MsgBoxStyle.YesNo)
                        If iLine = vbYes Then
                            Exit Do
                        Else
                            ScanShip = False
                        End If
                    End If
                Next i

                ' A line reaching here with ScanShip still set has no colon, so it is taken as a
                ' module with no ship name.
                If ScanShip And sLine <> "END_SHIPS" Then
                    ShipName.Text = ""
                    ModuleName.Text = sLine
                    ' Cleared before prompting, so if the user declines, the lines of this ship's
                    ' block are ignored until its END.
                    ScanShip = False
                    iLine = MsgBox("Use this ship?", MsgBoxStyle.YesNo)
                    If iLine = vbYes Then Exit Do
                Else
                    ' After a ship block ends, the next line is read as the next ship header.
                    If sLine = "END" Then ScanShip = True
                    If sLine = "BEGIN_SHIPS" Then ScanShip = True
                    If sLine = "END_SHIPS" Then ScanShip = False
                End If

            Loop

            ' If every ship is declined, the loop runs to the end and the text boxes keep the last
            ' ship and module offered.
            tr.Close()
        End If


    End Sub
End Class

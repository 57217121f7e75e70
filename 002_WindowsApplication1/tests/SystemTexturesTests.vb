' Tests of SystemTextures: lists, adds and changes texture names.
Public Class SystemTexturesTests
    ''' <summary>
    ''' A new Workspace per test keeps each test's texture rows separate.
    ''' </summary>
    Private ReadOnly Work As New Workspace()

    Private Function Open() As SystemTextures
        Dim form As New SystemTextures(Work.Folder)
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The .tex file is created first, because a save is refused while the texture file is absent.
    ''' </summary>
    Private Sub AddTexture(ByVal form As SystemTextures, ByVal name As String)
        IO.File.WriteAllText(Work.Orbiter & "/Textures/" & name & ".tex", "")
        form.AddRec.PerformClick()
        form.Type_In.Text = name
        form.SaveButn.PerformClick()
    End Sub

    <Fact>
    Public Sub ListsTheDefaultTextureNames()
        Dim form = Open()
        ' There are nine planet and 23 moon defaults, numbered from 1. The controls count from 0,
        ' so Planet_Nbr_8 shows number 9.
        Assert.Equal({"1 Mercury", "9 Pluto", "1 Moon", "23 Triton"},
                     {form.Planet_Nbr_0.Text & " " & form.Planet_Type_0.Text, form.Planet_Nbr_8.Text & " " & form.Planet_Type_8.Text,
                      form.Moon_Nbr_0.Text & " " & form.Moon_Type_0.Text, form.Moon_Nbr_22.Text & " " & form.Moon_Type_22.Text})
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AddGivesNextNumberAndSaveInsertsWhenTextureExists()
        Dim form = Open()
        Modal.Messages.Clear()
        Modal.Answer()
        form.AddRec.PerformClick()
        ' Add proposes one past the highest number: the nine planet defaults give 10, and later
        ' the 23 moon defaults give 24.
        Assert.Equal("10", form.Nbr_In.Text)
        form.Type_In.Text = "Vulcan"
        form.SaveButn.PerformClick()
        ' No Vulcan file exists yet, so the save is refused with this one message.
        Assert.Equal({"Texture Vulcan.txt not found in Orbiter Textures Directory"}, Modal.Messages)
        form.CancelBtn.PerformClick()
        ' Cancel returns to the start state: Add and Modify are shown and Save is hidden.
        Assert.True(form.AddRec.Visible And form.ModRec.Visible And Not form.SaveButn.Visible)
        AddTexture(form, "Vulcan")
        ' The moon radio button switches the form to the Moon_Names list.
        form.MoonRadio.Checked = True
        form.AddRec.PerformClick()
        Assert.Equal("24", form.Nbr_In.Text)
        form.CancelBtn.PerformClick()
        ' The moon radio button is still checked, so Charon goes to Moon_Names as 24.
        AddTexture(form, "Charon")
        form.Dispose()
        ' sqlite3 prints each row as number|name.
        Assert.Equal("10|Vulcan", Work.Sql("SELECT * FROM Planet_Names WHERE Planet_Nbr > 9;"))
        Assert.Equal("24|Charon", Work.Sql("SELECT * FROM Moon_Names WHERE Moon_Nbr > 23;"))
    End Sub

    <Fact>
    Public Sub ModifyFindsByNumberOrNamePagesAndSaves()
        Dim form = Open()
        AddTexture(form, "Vulcan")
        AddTexture(form, "Vulture")
        form.Dispose()

        ' The form is reopened so it reloads the rows added above.
        form = Open()
        form.ModRec.PerformClick()
        form.Nbr_In.Text = "5"
        form.FindNButn.PerformClick()
        ' Finding default number 5 leaves the name box empty.
        Assert.Equal("", form.Type_In.Text)
        form.ModRec.PerformClick()
        form.Nbr_In.Text = "12"
        form.FindNButn.PerformClick()
        ' Number 12 has no row, and the form goes back to its start state.
        Assert.True(form.AddRec.Visible And form.ModRec.Visible And Not form.SaveButn.Visible)
        form.ModRec.PerformClick()
        form.Nbr_In.Text = "11"
        form.FindNButn.PerformClick()
        Assert.Equal("Vulture", form.Type_In.Text)
        form.CancelBtn.PerformClick()

        form.ModRec.PerformClick()
        ' The lowercase text with a trailing space still finds both Vulcan and Vulture, listed in
        ' number order.
        form.Type_In.Text = "vul "
        form.FindTButn.PerformClick()
        Assert.Equal("10 Vulcan", form.Nbr_In.Text & " " & form.Type_In.Text)
        form.NextButn.PerformClick()
        Assert.Equal("11 Vulture", form.Nbr_In.Text & " " & form.Type_In.Text)
        ' At the last match Next is hidden and Prev is shown.
        Assert.True(form.PrevButn.Visible And Not form.NextButn.Visible)
        form.PrevButn.PerformClick()
        Assert.Equal("Vulcan", form.Type_In.Text)
        ' The file is created before renaming, so the save of Vulcanus is accepted.
        IO.File.WriteAllText(Work.Orbiter & "/Textures/Vulcanus.tex", "")
        form.Type_In.Text = "Vulcanus"
        form.SaveButn.PerformClick()
        form.Dispose()
        ' Row 10 is renamed in place, and row 11 is unchanged.
        Assert.Equal("10|Vulcanus" & vbLf & "11|Vulture", Work.Sql("SELECT * FROM Planet_Names WHERE Planet_Nbr > 9;"))
    End Sub
End Class

' Test helper: answers the modal windows (message boxes and dialogs) that the forms open.
Imports System.Collections.Generic

Public Module Modal
    ''' <summary>The text of every message box answered so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Handlers As New Queue(Of Action(Of Form))
    Private ReadOnly Seen As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 40}

    ''' <summary>
    ''' Each modal window that opens goes to the next handler in turn; a message box with no
    ''' handler left is answered with OK.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray handlers() As Action(Of Form))
        For Each h In handlers
            Modal.Handlers.Enqueue(h)
        Next
        Ticker.Start()
    End Sub

    ''' <summary>A handler that answers a message box with the given button.</summary>
    Public Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>A handler that picks the given file in an open-file dialog.</summary>
    Public Function PickFile(ByVal file As String) As Action(Of Form)
        Return Sub(f)
                   For Each c As Control In f.Controls
                       Dim box = TryCast(c, ComboBox)
                       If box IsNot Nothing AndAlso box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = file
                   Next
                   For Each c As Control In f.Controls
                       If TypeOf c Is Button AndAlso c.Text = "Open" Then CType(c, Button).PerformClick()
                   Next
               End Sub
    End Function

    ''' <summary>A handler that picks the given folder in a folder dialog.</summary>
    Public Function PickFolder(ByVal folder As String) As Action(Of Form)
        Return Sub(f)
                   Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   Dim dialog = f.GetType().GetFields(flags).First(Function(x) x.FieldType Is GetType(CommonDialog)).GetValue(f)
                   GetType(FolderBrowserDialog).GetField("selectedPath", flags).SetValue(dialog, folder)
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Raises a control's Leave event, as moving the focus away does.</summary>
    Public Sub Leave(ByVal box As Control, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Public Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        ' A dialog object shows the same form each time it opens.
        Seen.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible AndAlso Not Seen.Contains(f) Then
                Seen.Add(f)
                ' The forms' code does not dispose its dialogs; finalized at exit, they would call
                ' GDI+ after it has shut down.
                GC.SuppressFinalize(f)
                Dim text = MessageText(f)
                If text IsNot Nothing Then Messages.Add(text)
                Dim handler As Action(Of Form) = Nothing
                If Handlers.Count > 0 Then
                    handler = Handlers.Dequeue()
                ElseIf text IsNot Nothing Then
                    handler = Reply(DialogResult.OK)
                End If
                ' Run from the message loop, not from this tick, so that the windows the handler
                ' opens are answered by later ticks.
                f.BeginInvoke(New Action(Sub() Handle(handler, f)))
                Exit For
            End If
        Next
    End Sub

    Private Sub Handle(ByVal handler As Action(Of Form), ByVal f As Form)
        Try
            If handler Is Nothing Then Throw New Exception("Unanswered window " & f.Name)
            handler(f)
        Catch ex As Exception
            Messages.Add(ex.ToString())
            f.Close()
        End Try
    End Sub
End Module

' Declares part of a Windows Forms window class: its dispose logic, its text boxes, buttons,
' labels and group box, and private fields for database access through OLE DB. The fields form
' three parallel groups, named for stars, planets and moons. Each group has a SQL string, a
' command, a DataSet, a data adapter, a current position and a count. Beside them sit a root path,
' a command builder and a directory string.
Imports System.IO
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SearchSystem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if releasing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call; when disposing is False,
            ' other managed objects must not be touched. The container may also be Nothing if no
            ' component was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this class attach to these controls' events with
    ''' Handles clauses, and Friend makes the controls reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents AtmAltLimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHorizonAltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeShiftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_RTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_RTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeDensTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeExtentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudAltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudRotPeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudShadowDepthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudMicrotextureAltLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudMicrotextureAltUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NbrMoonsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RingsLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NextPlan As System.Windows.Forms.Button
    Friend WithEvents PrevPlan As System.Windows.Forms.Button
    Friend WithEvents RingsUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Planet_IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetsBox As System.Windows.Forms.GroupBox
    Friend WithEvents AtmHorizonAltTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CloseMe As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PrintConf As System.Windows.Forms.Button
    Friend WithEvents System_NameTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Star group: query text, command, result DataSet, adapter, current position and count,
    ''' mirrored below for planets and moons.
    ''' </summary>
    Private Starsql As String
    Private Starcmd As OleDbCommand
    Private Stards As DataSet
    Private myStarAdapter As OleDbDataAdapter
    Private CurntStar As Integer
    Private StarCount As Integer
    Private Planetsql As String
    Private Planetcmd As OleDbCommand
    Private Planetds As DataSet
    Private myPlanetAdapter As OleDbDataAdapter
    Private CurntPlanet As Integer
    Private PlanetCount As Integer
    Private Moonsql As String
    Private Mooncmd As OleDbCommand
    Private Moonds As DataSet
    Private myMoonAdapter As OleDbDataAdapter
    Private CurntMoon As Integer
    Private MoonCount As Integer
    Private OrbiterRootPath As String
    ''' <summary>
    ''' Once attached to an adapter, an OleDbCommandBuilder derives insert, update and delete
    ''' commands from that adapter's select command.
    ''' </summary>
    Private combuilder As OleDbCommandBuilder
    Private CurDir As String

End Class

' Holds the state for a search dialog: one OleDb connection and, for each of stars, planets and
' moons, a SQL string, command, DataSet, adapter, current index and count, plus coordinate,
' distance and boundary fields.
Imports System.Math
Imports System.Data.OleDb
Partial Public Class SearchStars_Dialog

    Dim openFileDialog1 As New OpenFileDialog()
    Public path As String = ""
    Dim pathtest As String = ""
    ''' <summary>
    ''' Created without a connection string, so one must be assigned before the connection is
    ''' opened.
    ''' </summary>
    Dim con As New OleDbConnection(Nothing)
    Dim Starsql As String
    Dim Starcmd As OleDbCommand
    Dim Stards As DataSet
    Dim myStarAdapter As OleDbDataAdapter
    Dim CurntStar As Integer
    Dim StarCount As Integer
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
    Dim OrbiterRootPath As String
    Dim combuilder As OleDbCommandBuilder
    Dim CurDir As String
    Dim CurLoc As String
    Dim DestLoc As String
    Dim System_Out As String
    Dim Body_Out As String
    Dim X1_Test As Integer
    Dim Y1_Test As Integer
    Dim Z1_Test As Integer
    Dim X2_Test As Integer
    Dim Y2_Test As Integer
    Dim Z2_Test As Integer
    Dim Dist_Test As Double
    Dim Lstar As Double
    Dim LSun As Double = 4.72
    Dim Inner_Boundry As Double
    Dim Outer_Boundry As Double
    ''' <summary>
    ''' One astronomical unit, in metres.
    ''' </summary>
    Dim Astro_Unit As Double = 1.495978707E+11
    Dim ID_Out As String
    Dim ID_Type As String

    ''' <summary>
    ''' InitializeComponent builds the designer-defined controls, so it must run before any code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which exists only on Windows.
' It hands the work to SQLite through Mono.Data.Sqlite: the data source file is an SQLite
' database. Only the members the programs call are here. The Jet SQL they send is taken as it
' is: [Table]![Column] becomes [Table].[Column], and Val and Mid are SQLite functions below.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Inner As New Global.Mono.Data.Sqlite.SqliteConnection()
        Private JetConnectionString As String = ""
        Private Shared FunctionsRegistered As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            If connectionString IsNot Nothing Then Me.ConnectionString = connectionString
        End Sub

        ' Only the data source of the Jet string is handed on; a missing file fails as with Jet.
        Public Property ConnectionString As String
            Get
                Return JetConnectionString
            End Get
            Set(ByVal value As String)
                JetConnectionString = value
                Dim source = Text.RegularExpressions.Regex.Match(value, "data source\s*=\s*'?([^';]*)", Text.RegularExpressions.RegexOptions.IgnoreCase)
                Inner.ConnectionString = "Data Source=" & source.Groups(1).Value.Replace("\"c, IO.Path.DirectorySeparatorChar) & ";FailIfMissing=True"
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            If Not FunctionsRegistered Then
                Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(JetVal))
                Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(JetMid))
                FunctionsRegistered = True
            End If
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend Inner As Global.Mono.Data.Sqlite.SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Inner = New Global.Mono.Data.Sqlite.SqliteCommand(JetSql(cmdText), connection.Inner)
        End Sub

        Friend Sub New(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand)
            Inner = command
        End Sub

        ' Parameters are bound to the ? marks by position, whatever name they are added under.
        Public ReadOnly Property Parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function

        Friend Shared Function JetSql(ByVal cmdText As String) As String
            Return cmdText.Replace("]![", "].[")
        End Function
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Friend Inner As New Global.Mono.Data.Sqlite.SqliteDataAdapter()

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Inner = New Global.Mono.Data.Sqlite.SqliteDataAdapter(OleDbCommand.JetSql(selectCommandText), selectConnection.Inner)
        End Sub

        Public ReadOnly Property SelectCommand As OleDbCommand
            Get
                Return New OleDbCommand(Inner.SelectCommand)
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Update(dataSet, srcTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    ' Writes the adapter's changed rows back: updates, and inserts for added rows.
    Public Class OleDbCommandBuilder
        Private Inner As Global.Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New Global.Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Inner)
        End Sub

        Public Property QuotePrefix As String
            Get
                Return Inner.QuotePrefix
            End Get
            Set(ByVal value As String)
                Inner.QuotePrefix = value
            End Set
        End Property

        Public Property QuoteSuffix As String
            Get
                Return Inner.QuoteSuffix
            End Get
            Set(ByVal value As String)
                Inner.QuoteSuffix = value
            End Set
        End Property

        Public Function GetUpdateCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetUpdateCommand())
        End Function
    End Class

    ' Jet's Val: the number at the start of the text, 0 when there is none.
    <Global.Mono.Data.Sqlite.SqliteFunctionAttribute(Name:="Val", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetVal
        Inherits Global.Mono.Data.Sqlite.SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Microsoft.VisualBasic.Val(Convert.ToString(args(0)))
        End Function
    End Class

    ' Jet's Mid(text, start, length), counting from 1.
    <Global.Mono.Data.Sqlite.SqliteFunctionAttribute(Name:="Mid", Arguments:=3, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetMid
        Inherits Global.Mono.Data.Sqlite.SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Microsoft.VisualBasic.Mid(Convert.ToString(args(0)), Convert.ToInt32(args(1)), Convert.ToInt32(args(2)))
        End Function
    End Class

End Namespace

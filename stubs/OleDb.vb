' Stellvertreter für System.Data.OleDb mit dem Jet-4.0-Provider (Windows) außerhalb von Windows.
' Er reicht die Arbeit an SQLite (Mono.Data.Sqlite) weiter und enthält nur, was das Programm aufruft.
' Wie Jet: "?" wird nach Position gebunden, CDATE(Text) liest ein Datum der aktuellen Kultur, LIKE kennt
' % und _ und vergleicht ein Datum als Text der aktuellen Kultur.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Verbindung As SqliteConnection

        Shared Sub New()
            ' gilt für alle danach geöffneten Verbindungen
            SqliteFunction.RegisterFunction(GetType(JetCDate))
            SqliteFunction.RegisterFunction(GetType(JetLike))
            SqliteFunction.RegisterFunction(GetType(JetBetween))
        End Sub

        Public Sub New(ConnectionString As String)
            Verbindung = New SqliteConnection("Data Source=" & Datei(ConnectionString))
        End Sub

        ' Datenbankdatei aus "Data Source=" der Verbindungszeichenfolge; "\" trennt Ordner, |DataDirectory| ist der Programmordner
        Friend Shared Function Datei(ConnectionString As String) As String
            Dim Pfad As String = Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Return Pfad.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\", "/")
        End Function

        Public Sub Open()
            Verbindung.Open()
        End Sub

        Public Sub Close()
            Verbindung.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ' Jet bindet nach Position, der Name zählt nicht
        Public Sub AddWithValue(Name As String, Wert As Object)
            Add(Wert)
        End Sub
    End Class

    Public Class OleDbCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Friend ReadOnly Verbindung As OleDbConnection
        Private ReadOnly Sql As String

        Public Sub New(Sql As String, Verbindung As OleDbConnection)
            Me.Sql = Sql
            Me.Verbindung = Verbindung
        End Sub

        Friend Function SqliteBefehl() As SqliteCommand
            ' "Spalte BETWEEN a AND b" wird zu JETBETWEEN(Spalte, a, b)
            Dim Text As String = Regex.Replace(Sql, "(\w+)\s+BETWEEN\s+(\w+\(\?\)|\?)\s+AND\s+(\w+\(\?\)|\?)", "JETBETWEEN($1, $2, $3)", RegexOptions.IgnoreCase)
            Dim Befehl As New SqliteCommand(Text, Verbindung.Verbindung)
            For Each Wert As Object In Parameters
                Befehl.Parameters.Add(New SqliteParameter With {.Value = Wert})
            Next
            Return Befehl
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return SqliteBefehl().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return SqliteBefehl().ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(Sql As String, ConnectionString As String)
            SelectCommand = New OleDbCommand(Sql, New OleDbConnection(ConnectionString))
        End Sub

        Public Sub FillSchema(Tabelle As DataTable, Art As SchemaType)
            Call New SqliteDataAdapter(SelectCommand.SqliteBefehl()).FillSchema(Tabelle, Art)
        End Sub

        Public Function Fill(Tabelle As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.SqliteBefehl()).Fill(Tabelle)
        End Function
    End Class

    <SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class JetCDate
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return CDate(args(0)).ToString("yyyy-MM-dd HH:mm:ss")
        End Function
    End Class

    ' BETWEEN wie Jet: die Grenzen dürfen in beliebiger Reihenfolge stehen
    <SqliteFunction(Name:="JETBETWEEN", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class JetBetween
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Dim Wert As String = Convert.ToString(args(0))
            Dim Grenzen() As String = {Convert.ToString(args(1)), Convert.ToString(args(2))}
            Array.Sort(Grenzen, StringComparer.Ordinal)
            Return If(String.CompareOrdinal(Wert, Grenzen(0)) >= 0 And String.CompareOrdinal(Wert, Grenzen(1)) <= 0, 1, 0)
        End Function
    End Class

    ' SQLite übergibt erst das Muster, dann den Wert
    <SqliteFunction(Name:="LIKE", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class JetLike
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Dim Wert As String = If(TypeOf args(1) Is DBNull, "", CStr(args(1)))
            If Regex.IsMatch(Wert, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") Then
                Wert = CStr(Date.ParseExact(Wert, "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture))
            End If
            Dim Muster As String = "^" & Regex.Escape(CStr(args(0))).Replace("%", ".*").Replace("_", ".") & "$"
            Return If(Regex.IsMatch(Wert, Muster, RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1, 0)
        End Function
    End Class

End Namespace

Namespace Global.ADOX

    ' Stellvertreter für ADOX.Catalog (COM): legt eine leere Datenbankdatei an
    <Runtime.InteropServices.ProgId("ADOX.Catalog")>
    Public Class Catalog
        Public Sub Create(ConnectionString As String)
            SqliteConnection.CreateFile(System.Data.OleDb.OleDbConnection.Datei(ConnectionString))
        End Sub
    End Class

End Namespace

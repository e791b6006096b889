Imports System.Data.OleDb

''' <summary>
''' Typisiertes Dataset der Access-Datenbank, in seiner einfachsten Form: die Tabelle Verbrauch mit den 23 Spalten der Tabelle.
''' </summary>
Public Class EmporiaVUE21DataSet
    Inherits DataSet

    Public ReadOnly Property Verbrauch As DataTable

    Public Sub New()
        Verbrauch = Tables.Add("Verbrauch")
        Verbrauch.Columns.Add("Datum", GetType(Date))
        For Each Spalte As String In Split("L1 L2 L3 SPort1 SPort2 SPort3 SPort4 SPort5 SPort6 SPort7 SPort8 SPort9 SPort10 SPort11 SPort12 SPort13 SPort14 SPort15 SPort16 SMHTWMJ")
            Verbrauch.Columns.Add(Spalte, GetType(String))
        Next
        Verbrauch.Columns.Add("GermanDate", GetType(Date))
        Verbrauch.Columns.Add("GermanTime", GetType(String))
    End Sub
End Class

Namespace EmporiaVUE21DataSetTableAdapters

    Public Class VerbrauchTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

        ' Liest die ganze Tabelle Verbrauch aus der Datenbank der Anwendungseinstellungen
        Public Function Fill(Tabelle As DataTable) As Integer
            Dim Adapter As New OleDbDataAdapter("SELECT * FROM Verbrauch", My.Settings.EmporiaVUE21ConnectionString1)
            If ClearBeforeFill Then Tabelle.Clear()
            Return Adapter.Fill(Tabelle)
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
    End Class

End Namespace

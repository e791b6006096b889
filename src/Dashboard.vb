''' <summary>
''' Builds a yearly cost summary when the window opens. It reads only the day rows of Form1's grid
''' and lists label/value pairs in its own grid. Energy is summed per calendar quarter and priced
''' with the four quarterly settings from Module1. Base price and installments are each multiplied
''' by the number of distinct months that have day rows.
''' </summary>
Public Class Dashboard

    ''' <summary>
    ''' Kennzahlen aus den Tageszeilen (T) der Tabelle in Form1: Verbrauch je Zeile ist L1 + L2 + L3, "No CT" zählt 0.
    ''' </summary>
    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The quarter index is (Month - 1) \ 3 with integer division, so May gives 4 \ 3 = 1, the
        ' second quarter.
        Dim kWh(3) As Double                    ' Verbrauch je Quartal
        Dim Monate As New List(Of Integer)      ' Monate mit Tageszeilen
        ' The prices are text settings, and CDbl reads them in the current culture, so "0,30" is
        ' 0.3 under German settings.
        Dim Preise() As Double = {CDbl(PreisJeKWH1QuartalInEURO), CDbl(PreisJeKWH2QuartalInEURO), CDbl(PreisJeKWH3QuartalInEURO), CDbl(PreisJeKWH4QuartalInEURO)}
        Dim Energiekosten As Double = 0

        For Each Zeile As DataGridViewRow In Form1.DataGridView1.Rows
            If CStr(Zeile.Cells(20).Value) = "T" Then
                Dim Datum As Date = CDate(Zeile.Cells(21).Value)
                For Spalte As Integer = 1 To 3
                    If CStr(Zeile.Cells(Spalte).Value) <> "No CT" Then kWh((Datum.Month - 1) \ 3) += CDbl(Zeile.Cells(Spalte).Value)
                Next
                ' Year * 12 + Month keeps the same month of two different years apart, so day rows
                ' from two Januaries count as two months.
                If Not Monate.Contains(Datum.Year * 12 + Datum.Month) Then Monate.Add(Datum.Year * 12 + Datum.Month)
            End If
        Next

        DataGridView1.Rows.Clear()
        For q As Integer = 0 To 3
            DataGridView1.Rows.Add((q + 1) & ". Quartal kWh", Format(kWh(q), "0.00"))
            DataGridView1.Rows.Add((q + 1) & ". Quartal Preis je kWh €", Format(Preise(q), "0.00"))
            DataGridView1.Rows.Add((q + 1) & ". Quartal Kosten €", Format(kWh(q) * Preise(q), "0.00"))
            Energiekosten += kWh(q) * Preise(q)
        Next
        Dim Grundpreis As Double = CDbl(MonatlicherStromGrundpreisInEURO) * Monate.Count
        Dim Abschläge As Double = CDbl(MonatlicheAbschlagsZahlungInEuro) * Monate.Count
        DataGridView1.Rows.Add("Jahr kWh", Format(kWh.Sum(), "0.00"))
        DataGridView1.Rows.Add("Jahr Energiekosten €", Format(Energiekosten, "0.00"))
        DataGridView1.Rows.Add("Jahr Grundpreis € (" & Monate.Count & " Monate)", Format(Grundpreis, "0.00"))
        DataGridView1.Rows.Add("Jahr Abschläge €", Format(Abschläge, "0.00"))
        DataGridView1.Rows.Add("Differenz € (Abschläge - Kosten)", Format(Abschläge - (Energiekosten + Grundpreis), "0.00"))
        DataGridView1.Rows.Add("kWh je Person", Format(kWh.Sum() / CDbl(PersonenProHaushalt), "0.00"))
    End Sub

    Private Sub But_Schließen_Click(sender As Object, e As EventArgs) Handles But_Schließen.Click
        Me.Close()
    End Sub

End Class

''' <summary>
''' Lets the user edit the Module1 settings as name/value rows: loading fills the grid through
''' INIWert, and accepting writes every row back through INIWertSetzen, saves the INI file and
''' copies the new values to Form1's labels.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' die Einstellungen der INI-Datei, ohne den Datenbestand BStandZ
        DataGridView1.Rows.Clear()
        For Each Name As String In INIEinträge
            If Name <> "BStandZ" Then DataGridView1.Rows.Add(Name, INIWert(Name))
        Next
    End Sub

    Private Sub But_Übernehmen_Click(sender As Object, e As EventArgs) Handles But_Übernehmen.Click
        ' Commits a cell that is still being edited, otherwise its typed value would not be read
        ' below.
        DataGridView1.EndEdit()
        For Each Zeile As DataGridViewRow In DataGridView1.Rows
            ' BStandZ has no row here, so it keeps its current value and is still saved.
            INIWertSetzen(CStr(Zeile.Cells(0).Value), CStr(Zeile.Cells(1).Value))
        Next
        SpeichernINI()

        ' Festwerte in Form1 anzeigen
        Form1.Label11.Text = MonatlicheAbschlagsZahlungInEuro
        Form1.Label12.Text = PreisJeKWH1QuartalInEURO
        Form1.Label9.Text = PreisJeKWH2QuartalInEURO
        Form1.Label19.Text = PreisJeKWH3QuartalInEURO
        Form1.Label21.Text = PreisJeKWH4QuartalInEURO
        Form1.Label16.Text = MonatlicherStromGrundpreisInEURO
        Form1.Label116.Text = PersonenProHaushalt
        Me.Close()
    End Sub

    Private Sub But_Abbrechen_Click(sender As Object, e As EventArgs) Handles But_Abbrechen.Click
        Me.Close()
    End Sub

End Class

' Main window of a consumption viewer. On load it reads settings through LadenINI, fills the price
' labels and queries the Verbrauch table of a Jet database file through OLE DB. Each view button
' builds its own OleDbDataAdapter query, fills a fresh DataTable and binds it to DataGridView1,
' then refreshes the typed dataset and the status counter, so whichever handler ran last decides
' what the grid shows. Most views load the 'T' rows, which the code's comments call whole-day
' data; the single-day view and its export also load the 'S' rows. The year box BJahr, the two
' date pickers and the row selection supply the filters, and module-level values such as
' DatenbankLocation, DatenbankName, BStandZ, StdFlag and Abbruch are shared with the rest of the
' program.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fills the typed dataset before settings are read; the grid is later bound to a separate
        ' DataTable, so this fill does not decide what the grid shows.
        Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
        ' Runs before the labels and the connection string are built, so the module values they
        ' read must be in place by then.
        LadenINI()
        Me.Text = "DATENVISUALISIERER V" & Application.ProductVersion
        MakeGridViewDoubleBuffered(DataGridView1)
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.Update()
        ' Festwerte an Abschlagzahlung, Grundpreis und Stromkosten anpassen

        Me.Label11.Text = MonatlicheAbschlagsZahlungInEuro
        Me.Label12.Text = PreisJeKWH1QuartalInEURO
        ' A quarter price that is empty or "0" falls back to the first-quarter price, and the
        ' shared variable itself is overwritten, so later readers also see the fallback; e.g. Q1
        ' "0,32" with Q2 "" leaves Q2 as "0,32". Quarters 3 and 4 below follow the same rule.
        If PreisJeKWH2QuartalInEURO = "" Or PreisJeKWH2QuartalInEURO = "0" Then
            PreisJeKWH2QuartalInEURO = PreisJeKWH1QuartalInEURO
            Me.Label9.Text = PreisJeKWH2QuartalInEURO
        Else
            Me.Label9.Text = PreisJeKWH2QuartalInEURO
        End If
        If PreisJeKWH3QuartalInEURO = "" Or PreisJeKWH3QuartalInEURO = "0" Then
            PreisJeKWH3QuartalInEURO = PreisJeKWH1QuartalInEURO
            Me.Label19.Text = PreisJeKWH3QuartalInEURO
        Else
            Me.Label19.Text = PreisJeKWH3QuartalInEURO
        End If
        If PreisJeKWH4QuartalInEURO = "" Or PreisJeKWH4QuartalInEURO = "0" Then
            PreisJeKWH4QuartalInEURO = PreisJeKWH1QuartalInEURO
            Me.Label21.Text = PreisJeKWH4QuartalInEURO
        Else
            Me.Label21.Text = PreisJeKWH4QuartalInEURO
        End If
        Me.Label16.Text = MonatlicherStromGrundpreisInEURO
        Me.Label116.Text = PersonenProHaushalt

        'Datenbank holen

        If FileExists(DatenbankLocation & DatenbankName) = True Then
            ' Only reached when the database file exists; otherwise the path is shown and End
            ' stops the program before any query.
            Dim Conn_String As String
            Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
            Dim da As OleDbDataAdapter
            Dim Tagestabelle As DataTable
            ' OleDb placeholders are positional, so each ? takes the parameters in the order they
            ' were added and the names @Von and @Bis are not used for matching; CDATE turns the
            ' parameter text into dates for the BETWEEN range.
            da = New OleDbDataAdapter("Select * FROM Verbrauch WHERE GermanDate BETWEEN CDATE(?) AND CDATE(?) AND SMHTWMJ = 'T' ORDER BY GermanDate", Conn_String)
            ' The range runs from 1 January of the BJahr year up to today's day and month in that
            ' year; e.g. BJahr "2023" on 15 March gives "01.01.2023" to "15.03.2023".
            da.SelectCommand.Parameters.AddWithValue("@Von", "01.01." & Me.BJahr.Text)
            da.SelectCommand.Parameters.AddWithValue("@Bis", Format(Now(), "dd.MM") & "." & Me.BJahr.Text)
            Tagestabelle = New DataTable
            ' FillSchema copies column types and the key from the source table into Tagestabelle
            ' before Fill adds the rows, so the grid gets typed columns.
            da.FillSchema(Tagestabelle, SchemaType.Source)
            da.Fill(Tagestabelle)
            DataGridView1.DataSource = Tagestabelle
            ' Refreshes only the typed dataset; DataGridView1 stays bound to Tagestabelle.
            Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)  ' ausgefülltes Dataset visualisieren
            ' The status counter shows BStandZ and the grid's row count, e.g. 1234 and 59 rows
            ' give "1234/59".
            Me.ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
            DataGridView1.Columns(0).ValueType = GetType(Date)
            DataGridView1.Update()
            ' Moves the first picker to 1 January of the chosen year; if the value changes,
            ' DateTimePicker1_ValueChanged runs and closes the diagram window.
            Me.DateTimePicker1.Text = "01.01." & Me.BJahr.Text

            ' Lets pending messages, including those raised by the picker change, run before the
            ' year view is triggered.
            Application.DoEvents()

            ' PerformClick runs RadioButton5_Click, which replaces the grid's table with the BJahr
            ' year query and rebuilds the diagram; the column layout below comes after it, so the
            ' layout targets the columns of that new table.
            Me.RadioButton5.Checked = True
            Me.RadioButton5.PerformClick()  ' letzte Radiobutton x betätigen und somit alle Tage anzeigen
            ' Problem es werden durch sperren standartmäsig ausgeblendeten Stundenspalten angzeigt

            If DataGridView1.Columns(21).HeaderText = "DATUM" Or DataGridView1.Columns(21).HeaderText = "GermanDate" Then
                ' When column 21 holds the date, it is shown first, and column 0 takes its display
                ' slot and is hidden; the header reads either "DATUM" or the raw field name
                ' "GermanDate".
                DataGridView1.Columns(21).DisplayIndex = 0
                DataGridView1.Columns(0).DisplayIndex = 21
                DataGridView1.Columns(0).Visible = False
            End If

            ' Columns 12 to 20 and 22 start hidden and 21 stays visible; CheckBox7 later flips 12
            ' to 19 and the T key flips 20, both starting from this state.
            DataGridView1.Columns(12).Visible = False
            DataGridView1.Columns(13).Visible = False
            DataGridView1.Columns(14).Visible = False
            DataGridView1.Columns(15).Visible = False
            DataGridView1.Columns(16).Visible = False
            DataGridView1.Columns(17).Visible = False
            DataGridView1.Columns(18).Visible = False
            DataGridView1.Columns(19).Visible = False
            DataGridView1.Columns(20).Visible = False
            DataGridView1.Columns(21).Visible = True
            DataGridView1.Columns(22).Visible = False
            DataGridView1.Columns(3).DividerWidth = 2
            DataGridView1.Columns(21).DividerWidth = 2
            DataGridView1.ColumnHeadersHeight = 25
            DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.DarkGreen
            DataGridView1.Refresh()

        Else
            ' End stops the process at once, so FormClosing is not raised and SpeichernINI does
            ' not run on this path.
            MessageBox.Show("Datenbank wurde nicht gefunden!" & vbCrLf &
                            "Bitte überprüfen Sie ob sich die Datenbank " & vbCrLf &
                            DatenbankLocation & DatenbankName & vbCrLf &
                            " an diesem Ort befindet." & vbCrLf &
                            "Programmstart wird abgebrochen.", "Dateifehler")
            End

        End If

        ' erstmal alle Spalten ausgeben
        For n As Integer = 0 To 22
            ' Prints the headers of columns 0 to 22 to the debug output; the grid needs at least
            ' 23 columns here, or the index throws.
            Debug.WriteLine(Format(n, "##0") & "  " & DataGridView1.Columns(n).HeaderText)
        Next

    End Sub


    Private Sub But_Beenden_Click(sender As Object, e As EventArgs) Handles But_Beenden.Click
        Me.Close()
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    Private Sub But_AbbruchNeudaten_Click(sender As Object, e As EventArgs) Handles But_AbbruchNeudaten.Click
        ' Sets the shared Abbruch flag, the same one Escape sets in Form1_KeyDown, and restores
        ' the normal cursor.
        Cursor = Cursors.Default
        Abbruch = True
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        ' After confirmation the diagram window closes first; Me.Close raises FormClosing, which
        ' saves the settings, and End then ends the process.
        If MsgBox("Wirklich beenden?", vbYesNo, "Pogramm beenden") = vbYes Then
            DiagrammAnsichten.Close()
            Me.Close()
            End
        End If

    End Sub

    Private Sub NeueDatenEinlesenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NeueDatenEinlesenToolStripMenuItem.Click
        NeuDatenInDatenbankSchreiben()
    End Sub

    Private Sub InfoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem1.Click
        Info.ShowDialog()
    End Sub


    ''' <summary>
    ''' Shortcuts: F5 refreshes the dataset, Escape sets Abbruch, and T toggles column 20; any other
    ''' key is only written to the debug output.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F5

                Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)  ' ausgefülltes Dataset visualisieren
                DataGridView1.Refresh()
                DataGridView1.Update()
                ' Unlike the query handlers, F5 writes only the row count, without the BStandZ
                ' prefix.
                Me.ToolStripStatusLabel7.Text = DataGridView1.RowCount.ToString

            Case Keys.Escape

                Abbruch = True

            Case Keys.T

                DataGridView1.Columns(20).Visible = Not DataGridView1.Columns(20).Visible

            Case Else
                Debug.WriteLine(e.KeyCode)

        End Select

    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Centres the Bedienelemente panel horizontally, e.g. form width 1200 and panel width 800
        ' give Left 200, and keeps the exit button 50 pixels from the right edge.
        Dim x As Double

        ' Elemente zentrieren 
        x = Me.Width / 2 - Bedienelemente.Width / 2
        Bedienelemente.Left = CInt(x)

        'Beendenbutton
        But_Beenden.Left = Me.Width - But_Beenden.Width - 50

    End Sub

    Private Sub RohdatenToolStripMenuItem_Click(sender As Object, e As EventArgs)
        RadioButton1.Checked = True
    End Sub

    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        ' Loads the whole-day rows whose GermanDate text contains BJahr, e.g. the pattern
        ' "%2023%". A query error is shown as a message, and the dashboard still opens afterwards.
        Try
            Dim Conn_String As String
            Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
            Dim da As OleDbDataAdapter
            Dim Tagestabelle As DataTable
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch where SMHTWMJ = 'T' AND GermanDate LIKE ? ORDER BY GermanDate", Conn_String)
            da.SelectCommand.Parameters.AddWithValue("@Jahr", "%" & Me.BJahr.Text & "%")
            Tagestabelle = New DataTable
            da.FillSchema(Tagestabelle, SchemaType.Source)
            da.Fill(Tagestabelle)
            DataGridView1.DataSource = Tagestabelle
            Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)  ' ausgefülltes Dataset visualisieren
            DataGridView1.Update()
            Application.DoEvents()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ToolStripStatusLabel6.Text = "Dashboard anzeigen!"
        ' ShowDialog blocks until the dashboard closes; only then is Form1 brought to the front.
        Dashboard.ShowDialog()
        Me.BringToFront()

    End Sub

    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        ' Val gives 0 for a non-numeric entry such as "ALLE", so no diagram opens. Instead BJahr
        ' takes characters 7 to 10 of the first picker's text, e.g. "15.03.2023 00:00:00" gives
        ' "2023" under a dd.MM.yyyy date format.
        If (Val(Me.BJahr.Text) = 0) Then
            Me.BJahr.Text = Mid(DateTimePicker1.Value.ToString, 7, 4)
            ToolStripStatusLabel6.Text = "Keine gültige Jahresangabe zum Darstellen eines Diagramms!"
        Else
            ToolStripStatusLabel6.Text = "Diagramme anzeigen"
            ' Show is modeless, so the diagram window stays open beside the grid until a picker
            ' change closes it.
            DiagrammAnsichten.Show()
            DiagrammAnsichten.BringToFront()
        End If

    End Sub

    Private Sub CheckBox6_Click(sender As Object, e As EventArgs) Handles CheckBox6.Click
        ' Each click flips columns 4 to 11. Their visibility therefore follows from the Load
        ' layout and the number of clicks, not from the check box state.
        DataGridView1.Columns(4).Visible = Not DataGridView1.Columns(4).Visible
        DataGridView1.Columns(5).Visible = Not DataGridView1.Columns(5).Visible
        DataGridView1.Columns(6).Visible = Not DataGridView1.Columns(6).Visible
        DataGridView1.Columns(7).Visible = Not DataGridView1.Columns(7).Visible
        DataGridView1.Columns(8).Visible = Not DataGridView1.Columns(8).Visible
        DataGridView1.Columns(9).Visible = Not DataGridView1.Columns(9).Visible
        DataGridView1.Columns(10).Visible = Not DataGridView1.Columns(10).Visible
        DataGridView1.Columns(11).Visible = Not DataGridView1.Columns(11).Visible
        DataGridView1.Refresh()
        DataGridView1.Update()
    End Sub

    Private Sub CheckBox7_Click(sender As Object, e As EventArgs) Handles CheckBox7.Click
        ' The same toggle for columns 12 to 19, which Load hides, so the first click shows them.
        DataGridView1.Columns(12).Visible = Not DataGridView1.Columns(12).Visible
        DataGridView1.Columns(13).Visible = Not DataGridView1.Columns(13).Visible
        DataGridView1.Columns(14).Visible = Not DataGridView1.Columns(14).Visible
        DataGridView1.Columns(15).Visible = Not DataGridView1.Columns(15).Visible
        DataGridView1.Columns(16).Visible = Not DataGridView1.Columns(16).Visible
        DataGridView1.Columns(17).Visible = Not DataGridView1.Columns(17).Visible
        DataGridView1.Columns(18).Visible = Not DataGridView1.Columns(18).Visible
        DataGridView1.Columns(19).Visible = Not DataGridView1.Columns(19).Visible
        DataGridView1.Refresh()
        DataGridView1.Update()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are saved on every normal close; the missing-database path in Load ends with
        ' End and skips this.
        SpeichernINI()
    End Sub

    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        ' The year's whole-day rows are reloaded only when neither date picker is checked; with
        ' either picker checked, the grid keeps its table and only the status text changes.
        Dim Conn_String As String
        Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
        Dim da As OleDbDataAdapter
        Dim Tagestabelle As DataTable
        Dim DatumVon As Date
        Dim DatumBis As Date

        Me.BringToFront()

        ' Datenbank nach Datum filtern
        ' 3 Möglichkeiten
        ' c)  beide Datumsauswahlen sind leer, dann Datums = Jahr
        ' a)  ein Datum angegeben dann einzelne Tag anzeigen

        If DateTimePicker1.Checked = False And DateTimePicker2.Checked = False Then
            'alle Tage des jahres
            DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
            DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))

            ' LIKE with % on both sides matches any GermanDate text that contains the year string.
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch where SMHTWMJ = 'T' AND GermanDate LIKE ? ORDER BY GermanDate", Conn_String)  ' nur die ganz-Tagesdaten
            da.SelectCommand.Parameters.AddWithValue("@Jahr", "%" & Me.BJahr.Text & "%")
            Tagestabelle = New DataTable

            da.FillSchema(Tagestabelle, SchemaType.Source)
            da.Fill(Tagestabelle)
            DataGridView1.DataSource = Tagestabelle
            Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)  ' ausgefülltes Dataset visualisieren
            ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString

            Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)  ' ausgefülltes Dataset visualisieren
            ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString

            DataGridView1.Update()
            Application.DoEvents()
        Else

        End If
        ToolStripStatusLabel6.Text = "Daten/Tabelle anzeigen!"
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any date change closes the diagram window; in single-day mode the day query also runs
        ' again, so the grid and the diagram follow the new date.
        DiagrammAnsichten.Close()

        If RadioButton8.Checked = True Then
            RadioButton8.PerformClick()
        End If

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        DiagrammAnsichten.Close()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        DateTimePicker1.Enabled = Not DateTimePicker1.Enabled
        DateTimePicker1.Enabled = Not DateTimePicker1.Enabled
        DateTimePicker2.Enabled = Not DateTimePicker2.Enabled
        DateTimePicker2.Checked = Not DateTimePicker2.Checked
    End Sub

    Private Sub RadioButton8_Click(sender As Object, e As EventArgs) Handles RadioButton8.Click
        Dim Conn_String As String
        ' Single-day view: only the first picker is used, so the second one is disabled.
        DateTimePicker1.Enabled = True
        DateTimePicker2.Enabled = False
        If DateTimePicker1.Checked = True Then
            Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
            Dim da As OleDbDataAdapter
            Dim Tagestabelle As DataTable
            Dim DatumVon As Date
            Dim DatumBis As Date
            ' Strings.Left turns the date into text and keeps its first ten characters, e.g.
            ' "15.03.2023 14:22:05" becomes "15.03.2023", which CDate reads back as midnight of
            ' that day.
            DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
            DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))


            ' AND binds tighter than OR, so this returns the 'T' row and the 'S' rows whose
            ' GermanDate matches the day text, sorted by date and then time; the day is passed
            ' twice because each ? needs its own positional parameter.
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch WHERE SMHTWMJ LIKE 'T' AND GermanDate LIKE ? OR SMHTWMJ LIKE 'S' AND GermanDate LIKE ? ORDER BY GermanDate, GermanTime", Conn_String)  ' nur die ganz-Tagesdaten
            ' CStr formats the date in the current culture, so the LIKE match works only when
            ' GermanDate is stored in the same text form, e.g. "15.03.2023" under a German
            ' culture.
            da.SelectCommand.Parameters.AddWithValue("@Tag1", CStr(DatumVon))
            da.SelectCommand.Parameters.AddWithValue("@Tag2", CStr(DatumVon))
            Tagestabelle = New DataTable

            da.FillSchema(Tagestabelle, SchemaType.Source)
            da.Fill(Tagestabelle)
            DataGridView1.DataSource = Tagestabelle
            ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
            ToolStripStatusLabel2.Text = "Abfrage : Tag X"
            RadioButton3.Enabled = True
            ' StdFlag is True only on this single-day path and is set before DiagrammNeuAufbauen
            ' runs; the year and range paths set it False.
            StdFlag = True
            DiagrammNeuAufbauen("TAG :" & DatumVon, 0, 0)
        Else
            ' Without a checked day, the query is skipped, the picker is checked for the user and
            ' the diagram button is disabled; the refresh below still runs.
            MsgBox("Bitte legen Sie das Tagesdatum fest!", vbOKCancel, "Fehlende Eingabe")
            DateTimePicker1.Checked = True
            RadioButton3.Enabled = False
        End If

        ' ausgefülltes Dataset visualisieren
        Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
        ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
        DataGridView1.Update()
        Application.DoEvents()
    End Sub

    Private Sub RadioButton7_Click(sender As Object, e As EventArgs) Handles RadioButton7.Click
        ' Zeitspanne
        DateTimePicker1.Enabled = True
        ' Range view between the two pickers; the query runs only when both are checked, otherwise
        ' a message appears.
        DateTimePicker2.Enabled = True

        Dim Conn_String As String
        Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
        Dim da As OleDbDataAdapter
        Dim Tagestabelle As DataTable
        Dim DatumVon As Date
        Dim DatumBis As Date

        DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
        DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))

        ' BETWEEN includes both end dates; CDATE turns the culture-formatted parameter text back
        ' into dates.
        Dim WhereString As String = "Select * FROM Verbrauch WHERE GermanDate BETWEEN cdate(?) AND cdate(?) AND SMHTWMJ = 'T' ORDER BY GermanDate"

        ' Set before the check, so the status shows the picked range even when the query is
        ' skipped.
        ToolStripStatusLabel2.Text = "Zeitspanne : " & DatumVon & "-" & DatumBis
        If DateTimePicker1.Checked = True And DateTimePicker2.Checked = True Then
            da = New OleDbDataAdapter(WhereString, Conn_String)  ' nur die ganz-Tagesdaten
            da.SelectCommand.Parameters.AddWithValue("@Von", CStr(DatumVon))
            da.SelectCommand.Parameters.AddWithValue("@Bis", CStr(DatumBis))
            Tagestabelle = New DataTable

            da.FillSchema(Tagestabelle, SchemaType.Source)
            da.Fill(Tagestabelle)
            DataGridView1.DataSource = Tagestabelle
            ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
            ToolStripStatusLabel2.Text = "Zeitspanne : " & DatumVon & "-" & DatumBis
            RadioButton3.Enabled = True
            StdFlag = False
            DiagrammNeuAufbauen("Zeitspanne : " & DatumVon & "-" & DatumBis, 0, 0)
        Else
            MsgBox("Bitte legen Sie zuerst einen Datumsbereich fest!", vbOKCancel, "Fehlende Eingabe")
            RadioButton3.Enabled = False
        End If
        ' ausgefülltes Dataset visualisieren
        Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
        ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
        DataGridView1.Update()
        Application.DoEvents()

    End Sub

    Private Sub RadioButton5_Click(sender As Object, e As EventArgs) Handles RadioButton5.Click
        Dim Conn_String As String

        ' Both pickers are disabled because this view filters by BJahr alone.
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False

        Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
        Dim da As OleDbDataAdapter
        Dim Tagestabelle As DataTable
        Dim DatumVon As Date
        Dim DatumBis As Date
        DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
        DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))
        RadioButton3.Enabled = True
        ' BJahr is compared in upper case, so "alle" also matches. "ALLE" lists the whole-day rows
        ' of every year, and "ALLES" lists every row, hour rows included.
        If UCase(Me.BJahr.Text) = "ALLE" Then
            ToolStripStatusLabel2.Text = "Abfrage : Alle Tage"
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch WHERE SMHTWMJ LIKE 'T' ORDER BY GermanDate,GermanTime", Conn_String)  ' nur die ganz-Tagesdaten
        ElseIf UCase(Me.BJahr.Text) = "ALLES" Then
            ToolStripStatusLabel2.Text = "Abfrage : Ohne Filter"
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch ORDER BY GermanDate,GermanTime", Conn_String)  ' ungefiltert alles
        ElseIf Val(Me.BJahr.Text) > 2019 And Val(Me.BJahr.Text) < 2041 And Not Me.BJahr.Text = "" Then
            ToolStripStatusLabel2.Text = "Abfrage : Alle Tage des Jahres " & Me.BJahr.Text
            da = New OleDbDataAdapter("SELECT * FROM Verbrauch WHERE GermanDate LIKE ? AND SMHTWMJ LIKE 'T' ORDER BY GermanDate,GermanTime", Conn_String)  ' gefiltert auf GermanDatum
            da.SelectCommand.Parameters.AddWithValue("@Jahr", "%" & Me.BJahr.Text & "%")
        Else
            MsgBox("Ungültige Jahreszahl", vbOKCancel, "Fehleingabe Jahreszahl")
            Exit Sub
        End If

        Tagestabelle = New DataTable

        da.FillSchema(Tagestabelle, SchemaType.Source)
        da.Fill(Tagestabelle)
        DataGridView1.DataSource = Tagestabelle
        ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
        StdFlag = False

        ' The diagram title carries the BJahr text, e.g. "Tagesverbrauch 2023".
        DiagrammNeuAufbauen("Tagesverbrauch " & Me.BJahr.Text, 0, 0)
        ' ausgefülltes Dataset visualisieren
        Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
        ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
        DataGridView1.Update()
        Application.DoEvents()


    End Sub

    Private Sub TabelleninhaltInTextdateiSpeichernToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TabelleninhaltInTextdateiSpeichernToolStripMenuItem1.Click

        Try

            If MsgBox("Nur Energie-Stundendaten werden hier abgelegt!" & vbCrLf & AppPath, vbYesNo, "Datenbestand als TxT-Format speichern") = vbYes Then
                Dim Conn_String As String
                Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
                Dim da As OleDbDataAdapter
                Dim Tagestabelle As DataTable
                Dim DatumVon As Date
                Dim DatumBis As Date
                DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
                DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))

                ' Loads the 'T' and 'S' rows of the first picker's date into the grid and then
                ' passes the grid to DataGridView_ExportTXT, so the export is exactly what the
                ' grid holds, and the grid keeps showing that day afterwards.
                da = New OleDbDataAdapter("SELECT * FROM Verbrauch WHERE SMHTWMJ LIKE 'T' AND GermanDate LIKE ? OR SMHTWMJ LIKE 'S' AND GermanDate LIKE ? ORDER BY GermanDate, GermanTime", Conn_String)
                da.SelectCommand.Parameters.AddWithValue("@Tag1", CStr(DatumVon))
                da.SelectCommand.Parameters.AddWithValue("@Tag2", CStr(DatumVon))
                Tagestabelle = New DataTable

                da.FillSchema(Tagestabelle, SchemaType.Source)
                da.Fill(Tagestabelle)
                DataGridView1.DataSource = Tagestabelle
                ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
                ToolStripStatusLabel2.Text = "Daten als TXT-Datei speichern"
                ' ausgefülltes Dataset visualisieren
                Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
                DataGridView1.Update()

                ' The file name is fixed, so every export of this kind targets the same
                ' AnwendungsPfad path.
                DataGridView_ExportTXT(DataGridView1, (AnwendungsPfad & "\" & "EnergieDaten.txt"))
                Application.DoEvents()
                ToolStripStatusLabel6.Text = " Energiedaten wurden erfolgreich gespeichert!"
            Else
            End If


        Catch ex As Exception
            ' A failure in the query or the export ends in a message with the full exception text,
            ' and the success text is not set.
            MsgBox(ex.ToString)

        End Try
    End Sub



    Private Sub AlleDatenInTextdateiSpeichernToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlleDatenInTextdateiSpeichernToolStripMenuItem.Click

        Try

            If MsgBox("Die Gesamten Energiedaten werden hier abgelegt!" & vbCrLf & AppPath, vbYesNo, "Datenbestand als TxT-Format speichern") = vbYes Then
                Dim Conn_String As String
                Conn_String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
                Dim da As OleDbDataAdapter
                Dim Tagestabelle As DataTable
                Dim DatumVon As Date
                Dim DatumBis As Date
                DatumVon = CDate(Strings.Left(DateTimePicker1.Value, 10))
                DatumBis = CDate(Strings.Left(DateTimePicker2.Value, 10))

                ' No filter: day and hour rows alike are sorted by date only, bound to the grid
                ' and then written to "Gesamte EnergieDaten.txt".
                da = New OleDbDataAdapter("SELECT * FROM Verbrauch ORDER BY GermanDate", Conn_String)
                Tagestabelle = New DataTable

                da.FillSchema(Tagestabelle, SchemaType.Source)
                da.Fill(Tagestabelle)
                DataGridView1.DataSource = Tagestabelle
                ToolStripStatusLabel7.Text = Format(BStandZ, "#####0") & "/" & DataGridView1.RowCount.ToString
                ToolStripStatusLabel2.Text = "Gesamter Datenbestand als TXT-Datei speichern"
                ' ausgefülltes Dataset visualisieren
                Me.VerbrauchTableAdapter.Fill(Me.EmporiaVUE21DataSet.Verbrauch)
                DataGridView1.Update()

                DataGridView_ExportTXT(DataGridView1, (AnwendungsPfad & "\" & "Gesamte EnergieDaten.txt"))
                Application.DoEvents()
                ToolStripStatusLabel6.Text = " Gesamte Energiedaten wurden erfolgreich gespeichert!"
            Else
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub

    Private Sub NeueDatenbankErstellenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NeueDatenbankErstellenToolStripMenuItem1.Click
        Datenbank_und_Tabelle_erstellen()
    End Sub

    Private Sub DatenbankinhaltLöschenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DatenbankinhaltLöschenToolStripMenuItem1.Click
        Datenbank_Leeren()
    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        ' Turns the selected rows into a date range. The first selected row in grid order sets the
        ' second picker, each later selected row overwrites the first picker, and RadioButton7
        ' then runs the range query; e.g. selecting 3, 5 and 9 March in a date-sorted grid gives 3
        ' March in the second picker and 9 March in the first.
        Dim I As Integer
        Dim SQuery As String = ""
        Dim SErg As String = ""
        ' highscan selected rows in dataGridView
        ' und in datumsteuerfeld eintragen
        If DataGridView1.RowCount >= 0 Then
            RadioButton3.Enabled = True  ' Diagrammschalter an
            For I = 0 To DataGridView1.RowCount - 1

                If DataGridView1.Rows(I).Selected = True Then
                    If SQuery = "" Then
                        ' Cell 21 is read as the date, matching the column Load treats as the date
                        ' column.
                        SQuery = CStr(Me.DataGridView1.Rows(I).Cells(21).Value)
                        Me.DateTimePicker2.Value = CDate(Me.DataGridView1.Rows(I).Cells(21).Value)
                        Me.DateTimePicker2.Checked = True
                        Me.DateTimePicker2.Update()
                        Debug.WriteLine("1. Selektierter DS : " & SQuery)
                    Else
                        If Not SQuery = "" Then
                            Me.DateTimePicker1.Value = CDate(Me.DataGridView1.Rows(I).Cells(21).Value)
                            Me.DateTimePicker1.Checked = True
                            Me.DateTimePicker1.Update()
                            Debug.WriteLine("2. Selektierter DS : " & SErg)
                        End If
                    End If
                End If
            Next
            ' Applies the filled pickers by running RadioButton7_Click.
            Me.RadioButton7.PerformClick()
        End If
    End Sub

    Private Sub DataGridView1_RowStateChanged(sender As Object, e As DataGridViewRowStateChangedEventArgs) Handles DataGridView1.RowStateChanged
        ' Runs on every row state change, so the mode follows the live selection count. Three or
        ' more selected rows enable the range button and lock the year box and the all-days and
        ' single-day buttons; going back to two rows restores the standard mode.
        Makiert = DataGridView1.SelectedRows.Count
        '   Statuszeile anpassen

        If Makiert >= 3 Then
            Me.Button6.Enabled = True
            Me.RadioButton5.Enabled = False
            Me.RadioButton8.Enabled = False
            Me.BJahr.Enabled = False
            ToolStripStatusLabel6.Text = "Modus: Mehrfachauswahl wurde aktiviert!"
        Else
            Me.Button6.Enabled = False
            Me.RadioButton5.Enabled = True
            Me.RadioButton8.Enabled = True
            Me.BJahr.Enabled = True
            ToolStripStatusLabel6.Text = "Standartauswahl"
        End If

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged

    End Sub

    Private Sub Form1_InputLanguageChanging(sender As Object, e As InputLanguageChangingEventArgs) Handles Me.InputLanguageChanging

    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged

    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged

    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        ToolStripStatusLabel6.Text = "Rohdaten anzeigen!"
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged

    End Sub

    Private Sub BJahr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BJahr.SelectedIndexChanged

    End Sub

    Private Sub BJahr_MouseHover(sender As Object, e As EventArgs) Handles BJahr.MouseHover
        ' ToolTip1 is shared by several controls, so each hover handler sets the title and balloon
        ' style again before assigning its text.
        ToolTip1.ToolTipTitle = "SQL-Filter"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.BJahr, "- ""JAHR"" 2020-2034  zeigt Tagesdaten des ausgewählten Jahres" &
                            vbCrLf &
                           "- ""ALLE""  zeigt alle Tagesdaten unabhängig des Jahres" &
                            vbCrLf &
                           "- ""ALLES""  zeigt alle Daten der Datenbank ungefiltert (Tage & Stunden)")
    End Sub

    Private Sub Button6_MouseHover(sender As Object, e As EventArgs) Handles Button6.MouseHover
        ToolTip1.ToolTipTitle = "Mehrfachauswahl"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.Button6, "Filtert die selektierte Zeitspanne")
    End Sub

    Private Sub DateTimePicker1_MouseHover(sender As Object, e As EventArgs) Handles DateTimePicker1.MouseHover

        ToolTip1.ToolTipTitle = "Datum bestimmen"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.DateTimePicker1, "Tagesdatum oder erstes Datum eines Datumsbereiches festlegen")
    End Sub

    Private Sub DateTimePicker2_MouseHover(sender As Object, e As EventArgs) Handles DateTimePicker2.MouseHover
        ToolTip1.ToolTipTitle = "Datum bestimmen"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.DateTimePicker2, "Zweites Datum eines Datumsbereiches festlegen")
    End Sub

    Private Sub CheckBox6_MouseHover(sender As Object, e As EventArgs) Handles CheckBox6.MouseHover
        ToolTip1.ToolTipTitle = "Spalten ausblenden"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.CheckBox6, "Tabellenspalten der Stromabnehmer 1-8 ein/ausblenden")

    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    Private Sub CheckBox7_MouseHover(sender As Object, e As EventArgs) Handles CheckBox7.MouseHover
        ToolTip1.ToolTipTitle = "Spalten ausblenden"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.CheckBox7, "Tabellenspalten der Stromabnehmer 9-16 ein/ausblenden")

    End Sub

    Private Sub But_Beenden_MouseHover(sender As Object, e As EventArgs) Handles But_Beenden.MouseHover
        ToolTip1.ToolTipTitle = "Beenden"
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(Me.But_Beenden, "Programm nach Bestätigung der Sicherheitsabfrage beenden.")

    End Sub

    Private Sub ToolStripStatusLabel9_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel9.Click

    End Sub

    Private Sub ToolStripStatusLabel9_MouseHover(sender As Object, e As EventArgs) Handles ToolStripStatusLabel9.MouseHover

    End Sub

    Private Sub ToolStripStatusLabel7_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel7.Click

    End Sub

    Private Sub ToolStripStatusLabel7_MouseHover(sender As Object, e As EventArgs) Handles ToolStripStatusLabel7.MouseHover

    End Sub

End Class

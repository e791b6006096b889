Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO
''' <summary>
''' Holds the program's settings as public fields whose names must match the entries of INIEinträge
''' exactly, because INIWert and INIWertSetzen find them by reflection; it also reads CSV data into
''' the Access table and creates or empties that table.
''' </summary>
Module Module1

    ' Festwerte aus der INI-Datei. Die Beträge bleiben Text, Form1 vergleicht sie mit "" und "0".
    Public DatenbankLocation As String
    ''' <summary>
    ''' Conn_String joins location and name without a separator, so DatenbankLocation has to end in
    ''' "\", as AppPath and Datenbank_und_Tabelle_erstellen make it.
    ''' </summary>
    Public DatenbankName As String
    Public MonatlicheAbschlagsZahlungInEuro As String
    Public MonatlicherStromGrundpreisInEURO As String
    Public PreisJeKWH1QuartalInEURO As String
    Public PreisJeKWH2QuartalInEURO As String
    Public PreisJeKWH3QuartalInEURO As String
    Public PreisJeKWH4QuartalInEURO As String
    Public PersonenProHaushalt As String
    ''' <summary>
    ''' Integer settings come from the INI text through Convert.ChangeType, so a non-numeric entry
    ''' raises an exception while loading.
    ''' </summary>
    Public Linienbreite As Integer
    Public AbschlagLinien As Integer
    ' Namen der 16 Stromabnehmer (Beschriftung im Tortendiagramm)
    Public Sensor50A1, Sensor50A2, Sensor50A3, Sensor50A4, Sensor50A5, Sensor50A6, Sensor50A7, Sensor50A8 As String
    Public Sensor50A9, Sensor50A10, Sensor50A11, Sensor50A12, Sensor50A13, Sensor50A14, Sensor50A15, Sensor50A16 As String
    ''' <summary>
    ''' Stored in the INI file as well, and recounted with COUNT(*) after every import.
    ''' </summary>
    Public BStandZ As Integer       ' Anzahl der Datensätze in der Datenbank
    Public StdFlag As Boolean       ' Stundenwerte eines Tages im Diagramm
    Public Abbruch As Boolean       ' bricht das Einlesen neuer Daten ab
    Public Makiert As Integer       ' Anzahl der markierten Tabellenzeilen
    ' Programmordner ohne abschließendes "\"
    Public AnwendungsPfad As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)

    ' Einträge der INI-Datei, jeweils gleichnamig mit der Variablen oben
    Public ReadOnly INIEinträge() As String = {"DatenbankLocation", "DatenbankName", "MonatlicheAbschlagsZahlungInEuro",
        "MonatlicherStromGrundpreisInEURO", "PreisJeKWH1QuartalInEURO", "PreisJeKWH2QuartalInEURO", "PreisJeKWH3QuartalInEURO",
        "PreisJeKWH4QuartalInEURO", "PersonenProHaushalt", "Linienbreite", "AbschlagLinien",
        "Sensor50A1", "Sensor50A2", "Sensor50A3", "Sensor50A4", "Sensor50A5", "Sensor50A6", "Sensor50A7", "Sensor50A8",
        "Sensor50A9", "Sensor50A10", "Sensor50A11", "Sensor50A12", "Sensor50A13", "Sensor50A14", "Sensor50A15", "Sensor50A16", "BStandZ"}

    ' Verbindung zur Datenbank aus den Einstellungen
    Public Function Conn_String() As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & DatenbankLocation & DatenbankName & ";"
    End Function

    Public Function AppPath() As String
        Return AnwendungsPfad & "\"
    End Function

    Public Function FileExists(Pfad As String) As Boolean
        Return IO.File.Exists(Pfad)
    End Function

    ' Wert einer INI-Einstellung als Text
    Public Function INIWert(Name As String) As String
        ' GetField is case-sensitive and finds only public fields; an unknown name gives Nothing,
        ' and the GetValue call then fails. Integers come back as text, so Linienbreite 2 becomes
        ' "2".
        Return CStr(GetType(Module1).GetField(Name).GetValue(Nothing))
    End Function

    Public Sub INIWertSetzen(Name As String, Wert As String)
        Dim Feld As Reflection.FieldInfo = GetType(Module1).GetField(Name)
        ' Converts the text to the field's own type with the current culture: String fields take
        ' it unchanged, while Integer fields need a whole number such as "3" or a FormatException
        ' is raised.
        Feld.SetValue(Nothing, Convert.ChangeType(Wert, Feld.FieldType))
    End Sub

    Public Sub LadenINI()
        ' Vorgaben, wenn die INI-Datei oder ein Eintrag fehlt
        DatenbankLocation = AppPath()
        DatenbankName = "EmporiaVUE21.MDB"
        MonatlicheAbschlagsZahlungInEuro = "60"
        MonatlicherStromGrundpreisInEURO = "10"
        PreisJeKWH1QuartalInEURO = "0,30"
        PreisJeKWH2QuartalInEURO = "0"
        PreisJeKWH3QuartalInEURO = "0"
        PreisJeKWH4QuartalInEURO = "0"
        PersonenProHaushalt = "2"
        Linienbreite = 2
        AbschlagLinien = 3
        For n As Integer = 1 To 16
            ' Default sensor names are S01 to S16, from Format(n, "00").
            INIWertSetzen("Sensor50A" & n, "S" & Format(n, "00"))
        Next
        BStandZ = 0

        If FileExists(AppPath() & "EnergieAnalyzer.ini") Then
            For Each Zeile As String In IO.File.ReadAllLines(AppPath() & "EnergieAnalyzer.ini")
                ' Split with a limit of 2 keeps any further "=" in the value, so "Name=a=b" gives
                ' the value "a=b". Lines without "=" or with unknown names are skipped, and a name
                ' given twice takes the later value.
                Dim Teile() As String = Split(Zeile, "=", 2)
                If Teile.Length = 2 AndAlso Array.IndexOf(INIEinträge, Teile(0)) >= 0 Then INIWertSetzen(Teile(0), Teile(1))
            Next
        End If
    End Sub

    Public Sub SpeichernINI()
        Dim Zeilen As New List(Of String)
        For Each Name As String In INIEinträge
            ' Writes every entry in INIEinträge order as Name=Value, the same form LadenINI reads
            ' back.
            Zeilen.Add(Name & "=" & INIWert(Name))
        Next
        IO.File.WriteAllLines(AppPath() & "EnergieAnalyzer.ini", Zeilen)
    End Sub

    Public Sub MakeGridViewDoubleBuffered(Grid As DataGridView)
        ' DoubleBuffered ist geschützt und wird daher über Reflection gesetzt
        GetType(DataGridView).GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Grid, True, Nothing)
    End Sub

    ''' <summary>
    ''' Art: 0 Linie und Kurve, 1 Balken und Säulen, 2 frei, 3 Torte, 4 gestapelte Typen.
    ''' </summary>
    Public Sub DiagrammNeuAufbauen(Titeltext As String, AbbDia As Integer, Art As Integer)
        ' Any Art outside 0 to 4 draws nothing.
        Select Case Art
            Case 0 : DiagrammArt0(Titeltext, AbbDia)
            Case 1 : DiagrammArt1(Titeltext, AbbDia)
            Case 2 : DiagrammArt2(Titeltext, AbbDia)
            Case 3 : DiagrammArt3(Titeltext, AbbDia)
            Case 4 : DiagrammArt4(Titeltext, AbbDia)
        End Select
    End Sub

    ' Schreibt die Tabelle als Text: Spaltenköpfe, dann eine Zeile je Datensatz, getrennt mit ";"
    Public Sub DataGridView_ExportTXT(Grid As DataGridView, Pfad As String)
        Using Datei As New IO.StreamWriter(Pfad, False)
            ' The first line holds the column headers; each row then writes its cell values, with
            ' Nothing written as an empty field.
            Datei.WriteLine(String.Join(";", Grid.Columns.Cast(Of DataGridViewColumn).Select(Function(Spalte) Spalte.HeaderText)))
            For Each Zeile As DataGridViewRow In Grid.Rows
                Datei.WriteLine(String.Join(";", Zeile.Cells.Cast(Of DataGridViewCell).Select(Function(Zelle) Convert.ToString(Zelle.Value))))
            Next
        End Using
    End Sub

    Public Sub NeuDatenInDatenbankSchreiben()
        Dim Dialog As New OpenFileDialog With {.Filter = "CSV-Dateien (*.csv)|*.csv", .Multiselect = True, .Title = "Neue Daten einlesen"}
        If Dialog.ShowDialog() = DialogResult.OK Then NeuDatenInDatenbankSchreiben(Dialog.FileNames)
    End Sub

    ' Liest die gewählten CSV-Dateien ein und lädt danach die Tabelle neu
    Public Sub NeuDatenInDatenbankSchreiben(Dateien() As String)
        Dim Neu As Integer = 0
        ' Reset so that a cancel from an earlier import does not stop this one; it is checked
        ' before each file here and before each line in CsvDateiEinlesen.
        Abbruch = False
        Form1.Pan_DatenLaden.Visible = True
        Form1.Pan_DatenLaden.BringToFront()
        For Each Datei As String In Dateien
            If Abbruch Then Exit For
            Neu += CsvDateiEinlesen(Datei)
        Next
        Form1.Pan_DatenLaden.Visible = False

        Dim Verbindung As New OleDbConnection(Conn_String)
        Verbindung.Open()
        ' BStandZ takes the total row count of the table, not only the rows just added.
        BStandZ = CInt(New OleDbCommand("SELECT COUNT(*) FROM Verbrauch", Verbindung).ExecuteScalar())
        Verbindung.Close()
        Form1.RadioButton5.PerformClick()
        Form1.ToolStripStatusLabel6.Text = Neu & " neue Datensätze wurden hinzugefügt"
    End Sub

    ''' <summary>
    ''' Fügt die neuen Datensätze einer CSV-Datei des Energiemonitors hinzu und gibt ihre Anzahl zurück.
    ''' Die Zeitskala steht am Ende des Dateinamens: "-1H" Stundenwerte (S), "-1DAY" Tageswerte (T).
    ''' </summary>
    Public Function CsvDateiEinlesen(Datei As String) As Integer
        ' The scale is the text after the last "-" of the upper-cased file name:
        ' "Verbrauch-1h.csv" gives "VERBRAUCH-1H", then "1H", so S. A name without "-" keeps the
        ' whole name and is skipped.
        Dim Skala As String = UCase(IO.Path.GetFileNameWithoutExtension(Datei))
        Dim SMHTWMJ As String
        Dim Neu As Integer = 0
        Skala = Mid(Skala, InStrRev(Skala, "-") + 1)
        If Skala = "1H" Then
            SMHTWMJ = "S"
        ElseIf Skala = "1DAY" Then
            SMHTWMJ = "T"
        Else
            MsgBox("Unbekannte Zeitskala, die Datei wird übersprungen:" & vbCrLf & Datei, vbOKOnly, "Neue Daten einlesen")
            Return 0
        End If

        ' Shows the file's line count, header line included.
        Form1.Label8.Text = IO.File.ReadAllLines(Datei).Length.ToString
        Dim Verbindung As New OleDbConnection(Conn_String)
        Verbindung.Open()
        Using Parser As New TextFieldParser(Datei)
            Parser.SetDelimiters(",")
            Parser.ReadLine() ' Kopfzeile
            Do Until Parser.EndOfData Or Abbruch
                Form1.Label6.Text = Parser.LineNumber.ToString
                Dim Felder() As String = Parser.ReadFields()
                ' The first field must be month/day/year with a 24-hour time in exactly this form,
                ' whatever the current culture is; any other form raises a FormatException.
                Dim Datum As Date = Date.ParseExact(Felder(0), "MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                ' A row counts as already present when both timestamp and scale match. Reading the
                ' same file again therefore adds nothing, while one time can be stored once as S
                ' and once as T.
                Dim Vorhanden As New OleDbCommand("SELECT COUNT(*) FROM Verbrauch WHERE Datum = ? AND SMHTWMJ = ?", Verbindung)
                Vorhanden.Parameters.AddWithValue("@Datum", Datum)
                Vorhanden.Parameters.AddWithValue("@SMHTWMJ", SMHTWMJ)
                If CInt(Vorhanden.ExecuteScalar()) = 0 Then
                    ' Space(22) turns into 22 copies of ", ?", giving 23 placeholders for the 23
                    ' columns in table order: Datum, 19 values, SMHTWMJ, GermanDate, GermanTime.
                    ' They are bound by position, so the Add calls below must keep this order.
                    Dim Einfügen As New OleDbCommand("INSERT INTO Verbrauch VALUES (?" & Replace(Space(22), " ", ", ?") & ")", Verbindung)
                    Einfügen.Parameters.AddWithValue("@Datum", Datum)
                    ' L1 bis L3 und SPort1 bis SPort16: Zahl als Text der aktuellen Kultur, "No CT" bleibt
                    For n As Integer = 1 To 19
                        ' Val always reads a point as the decimal sign, and CStr writes in the
                        ' current culture, so "1.25" is stored as "1,25" under German settings.
                        ' Text that Val cannot read becomes "0". Each line needs at least 20
                        ' fields.
                        Einfügen.Parameters.AddWithValue("@Wert" & n, If(Felder(n) = "No CT", Felder(n), CStr(Val(Felder(n)))))
                    Next
                    Einfügen.Parameters.AddWithValue("@SMHTWMJ", SMHTWMJ)
                    Einfügen.Parameters.AddWithValue("@GermanDate", Datum.Date)
                    Einfügen.Parameters.AddWithValue("@GermanTime", Format(Datum, "HH:mm"))
                    Einfügen.ExecuteNonQuery()
                    Neu += 1
                    Form1.Label4.Text = Neu.ToString
                End If
                ' Processes pending window events on each line, so the labels update and the
                ' window stays responsive during a long import.
                Application.DoEvents()
            Loop
        End Using
        Verbindung.Close()
        Return Neu
    End Function

    Public Sub Datenbank_und_Tabelle_erstellen()
        ' There is no overwrite prompt because the overload below refuses any existing file.
        Dim Dialog As New SaveFileDialog With {.FileName = "EmporiaVUE21.MDB", .InitialDirectory = DatenbankLocation, .OverwritePrompt = False,
            .Filter = "Access-Datenbank (*.mdb)|*.mdb", .Title = "Neue Datenbank erstellen"}
        If Dialog.ShowDialog() = DialogResult.OK Then Datenbank_und_Tabelle_erstellen(Dialog.FileName)
    End Sub

    ' Legt die Datenbank Datei mit der leeren Tabelle Verbrauch an; eine vorhandene Datei bleibt unberührt
    Public Sub Datenbank_und_Tabelle_erstellen(Datei As String)
        If FileExists(Datei) Then
            MsgBox("Die Datei ist bereits vorhanden und wird nicht überschrieben:" & vbCrLf & Datei, vbOKOnly, "Neue Datenbank erstellen")
            Exit Sub
        End If
        Dim Verbindungstext As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Datei & ";"
        ' Created late-bound through its ProgID; this writes the empty database file that the Jet
        ' connection below opens.
        CreateObject("ADOX.Catalog").Create(Verbindungstext)
        Dim Verbindung As New OleDbConnection(Verbindungstext)
        Verbindung.Open()
        ' This column order is the one the INSERT in CsvDateiEinlesen relies on; SMHTWMJ holds one
        ' letter and GermanTime the five characters of "HH:mm".
        Dim Befehl As New OleDbCommand("CREATE TABLE Verbrauch (Datum DATETIME, L1 TEXT, L2 TEXT, L3 TEXT, SPort1 TEXT, SPort2 TEXT, SPort3 TEXT, " &
            "SPort4 TEXT, SPort5 TEXT, SPort6 TEXT, SPort7 TEXT, SPort8 TEXT, SPort9 TEXT, SPort10 TEXT, SPort11 TEXT, SPort12 TEXT, " &
            "SPort13 TEXT, SPort14 TEXT, SPort15 TEXT, SPort16 TEXT, SMHTWMJ TEXT(1), GermanDate DATETIME, GermanTime TEXT(5))", Verbindung)
        Befehl.ExecuteNonQuery()
        Verbindung.Close()

        ' The new file becomes the current database, with a trailing "\" on its folder; this
        ' method does not write the INI file.
        DatenbankLocation = IO.Path.GetDirectoryName(Datei) & "\"
        DatenbankName = IO.Path.GetFileName(Datei)
        BStandZ = 0
        Form1.RadioButton5.PerformClick()
        Form1.ToolStripStatusLabel6.Text = "Neue Datenbank wurde erstellt: " & Datei
    End Sub

    Public Sub Datenbank_Leeren()
        ' Deletes only after Yes; the table itself stays and only its rows are removed.
        If MsgBox("Sollen alle Datensätze in " & DatenbankLocation & DatenbankName & " gelöscht werden?", vbYesNo, "Datenbankinhalt löschen") = vbYes Then
            Dim Verbindung As New OleDbConnection(Conn_String)
            Verbindung.Open()
            Dim Befehl As New OleDbCommand("DELETE FROM Verbrauch", Verbindung)
            Befehl.ExecuteNonQuery()
            Verbindung.Close()
            BStandZ = 0
            Form1.RadioButton5.PerformClick()
            Form1.ToolStripStatusLabel6.Text = "Datenbankinhalt wurde gelöscht"
        End If
    End Sub

End Module

''' <summary>
''' Exercises CSV import, text export, creating a database and clearing it through Form1. Each test
''' runs on a fresh temporary database from TestDatenbank inside AufUIThread. Data is imported with
''' NeuDatenInDatenbankSchreiben or CsvDateiEinlesen from files built by CsvDatei and Zeile. Results
''' are read back from DataGridView1 columns via Spalte, from the status bar and from the record
''' counter BStandZ. Windows that the code opens are pre-armed with Beantworten or Antworten before
''' the triggering call, because their timer acts only once a form with that title is open.
''' </summary>
Public Class DatenTests

    <Fact>
    Sub Neue_Daten_einlesen_fügt_nur_neue_Datensätze_hinzu()
        AufUIThread(Sub()
                        ' False keeps the copied database empty, so every count below comes only
                        ' from the two files written here.
                        Dim Ordner As String = TestDatenbank(False)
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        Dim Dateien() As String = {
                            CsvDatei(Ordner, "Haus-2024-1DAY.csv", Zeile("01/15/2024 00:00:00", "10.5", "No CT", "3"), Zeile("01/16/2024 00:00:00", "4", "5", "6")),
                            CsvDatei(Ordner, "Haus-2024-1H.csv", Zeile("01/15/2024 13:00:00", "0.5", "1", "1"))}
                        ' Two rows from the day file and one from the hour file make three new
                        ' records. The CSV value "10.5" is expected back as "10,5" in column 1,
                        ' and the "No CT" text is kept unchanged in column 2.
                        NeuDatenInDatenbankSchreiben(Dateien)
                        Assert.Equal(3, BStandZ)
                        Assert.Equal("3 neue Datensätze wurden hinzugefügt", F.ToolStripStatusLabel6.Text)
                        Assert.False(F.Pan_DatenLaden.Visible)
                        Assert.Equal({"10,5", "4"}, Spalte(1))
                        Assert.Equal({"No CT", "5"}, Spalte(2))

                        ' Importing the same files again must add nothing: the counter stays at 3
                        ' and the status reports 0, so rows already stored count as duplicates.
                        NeuDatenInDatenbankSchreiben(Dateien)
                        Assert.Equal(3, BStandZ)
                        Assert.Equal("0 neue Datensätze wurden hinzugefügt", F.ToolStripStatusLabel6.Text)

                        ' ALLES lists day and hour rows together in time order: 15.01 00:00 (T),
                        ' 15.01 13:00 (S), then 16.01 (T). That is why the hour row sits at index
                        ' 1 of column 22.
                        F.BJahr.Text = "ALLES"
                        F.RadioButton5.PerformClick()
                        Assert.Equal({"T", "S", "T"}, Spalte(20))
                        Assert.Equal("13:00", Spalte(22)(1))
                    End Sub)
    End Sub

    <Fact>
    Sub Datei_mit_anderer_Zeitskala_wird_übersprungen()
        AufUIThread(Sub()
                        Dim Ordner As String = TestDatenbank(False)
                        Dim Gemeldet As Boolean
                        ' A file named with a 5MIN scale is rejected. The test expects the "Neue
                        ' Daten einlesen" notice, a return value of 0 and an empty table
                        ' afterwards.
                        Beantworten("Neue Daten einlesen", Sub(M)
                                                               Gemeldet = True
                                                               M.DialogResult = DialogResult.OK
                                                           End Sub)
                        Assert.Equal(0, CsvDateiEinlesen(CsvDatei(Ordner, "Haus-5MIN.csv", Zeile("01/15/2024 00:00:00", "1", "1", "1"))))
                        Assert.True(Gemeldet)
                        Fenster.Form1.RadioButton5.PerformClick()
                        Assert.Equal(0, Fenster.Form1.DataGridView1.RowCount)
                    End Sub)
    End Sub

    <Fact>
    Sub Textdateien_enthalten_die_geladenen_Zeilen()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        Antworten("Datenbestand als TxT-Format speichern", DialogResult.Yes)
                        F.AlleDatenInTextdateiSpeichernToolStripMenuItem.PerformClick()
                        Dim Alle() As String = IO.File.ReadAllLines(IO.Path.Combine(AnwendungsPfad, "Gesamte EnergieDaten.txt"))
                        ' Nine lines are the header plus all eight TestDatenbank rows, five day
                        ' rows and three hour rows. The first data row is the 2023 day row,
                        ' written in German date format.
                        Assert.Equal(9, Alle.Length)
                        Assert.StartsWith("Datum;L1;L2;L3;SPort1;", Alle(0))
                        Assert.Equal("31.12.2023 00:00:00;9;9;9;2", Alle(1).Substring(0, 27))

                        F.DateTimePicker1.Value = #3/15/2024#
                        Antworten("Datenbestand als TxT-Format speichern", DialogResult.Yes)
                        F.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1.PerformClick()
                        Dim Tag() As String = IO.File.ReadAllLines(IO.Path.Combine(AnwendungsPfad, "EnergieDaten.txt"))
                        ' Five lines for 15.03.2024 are the header, the day row and its three hour
                        ' rows. The last line is the 02:00 hour row, marked S.
                        Assert.Equal(5, Tag.Length)
                        Assert.EndsWith(";S;15.03.2024 00:00:00;02:00", Tag(4))
                    End Sub)
    End Sub

    <Fact>
    Sub Neue_Datenbank_wird_erstellt_und_eine_vorhandene_nicht_überschrieben()
        AufUIThread(Sub()
                        Dim Ordner As String = TestDatenbank()
                        Fenster.Form1.Show()
                        Dim Neu As String = IO.Path.Combine(Ordner, "Neu.MDB")
                        ' Creating Neu.MDB switches DatenbankName to it and empties the table. A
                        ' later import goes into the new file.
                        Datenbank_und_Tabelle_erstellen(Neu)
                        Assert.True(IO.File.Exists(Neu))
                        Assert.Equal("Neu.MDB", DatenbankName)
                        Assert.Equal(0, Fenster.Form1.DataGridView1.RowCount)

                        ' in die neue Datenbank lässt sich einlesen
                        CsvDateiEinlesen(CsvDatei(Ordner, "A-1DAY.csv", Zeile("07/01/2024 00:00:00", "1", "2", "3")))
                        Fenster.Form1.RadioButton5.PerformClick()
                        Assert.Equal(1, Fenster.Form1.DataGridView1.RowCount)

                        Dim Gemeldet As Boolean
                        Beantworten("Neue Datenbank erstellen", Sub(M)
                                                                    Gemeldet = True
                                                                    M.DialogResult = DialogResult.OK
                                                                End Sub)
                        ' Creating a database whose file already exists must show the "Neue
                        ' Datenbank erstellen" notice and leave the current name at Neu.MDB.
                        Datenbank_und_Tabelle_erstellen(IO.Path.Combine(Ordner, "EmporiaVUE21.MDB"))
                        Assert.True(Gemeldet)
                        Assert.Equal("Neu.MDB", DatenbankName)
                    End Sub)
    End Sub

    <Fact>
    Sub Datenbankinhalt_löschen_nur_nach_Ja()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        ' With No, the four 2024 day rows remain. Only Yes clears the table, which
                        ' is checked under ALLES so that no hour row and no 2023 row survives.
                        Antworten("Datenbankinhalt löschen", DialogResult.No)
                        F.DatenbankinhaltLöschenToolStripMenuItem1.PerformClick()
                        Assert.Equal(4, F.DataGridView1.RowCount)
                        Antworten("Datenbankinhalt löschen", DialogResult.Yes)
                        F.DatenbankinhaltLöschenToolStripMenuItem1.PerformClick()
                        F.BJahr.Text = "ALLES"
                        F.RadioButton5.PerformClick()
                        Assert.Equal(0, F.DataGridView1.RowCount)
                    End Sub)
    End Sub

End Class

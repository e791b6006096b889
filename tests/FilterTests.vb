''' <summary>
''' Checks how Form1 filters its table: by year with RadioButton5, by a single day with
''' RadioButton8, by a date range with RadioButton7 and by selected rows with Button6. It also
''' covers column toggles and keyboard shortcuts. Every test starts from the eight TestDatenbank
''' rows: five day rows (one of them in 2023) and three hour rows on 15.03.2024. Results are read
''' through Spalte from column 20 (T for a day row, S for an hour row), column 21 (date) and column
''' 22 (time).
''' </summary>
Public Class FilterTests

    <Fact>
    Sub Alle_Tage_filtert_nach_Jahr_ALLE_und_ALLES()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        F.BJahr.Text = "2023"
                        F.RadioButton5.PerformClick()
                        Assert.Equal({"31.12.2023 00:00:00"}, Spalte(21))
                        ' Lower-case "alle" is accepted like ALLE: it gives all five day rows
                        ' across both years and no hour rows.
                        F.BJahr.Text = "alle"
                        F.RadioButton5.PerformClick()
                        Assert.Equal(5, F.DataGridView1.RowCount)
                        Assert.DoesNotContain("S", Spalte(20))
                        ' ALLES places the hour rows in time order after the 15.03 day row.
                        ' Skip(1) drops the 2023 row before the times are compared.
                        F.BJahr.Text = "ALLES"
                        F.RadioButton5.PerformClick()
                        Assert.Equal({"T", "T", "T", "T", "S", "S", "S", "T"}, Spalte(20))
                        Assert.Equal({"00:00", "00:00", "00:00", "00:00", "01:00", "02:00", "00:00"}, Spalte(22).Skip(1))
                    End Sub)
    End Sub

    <Fact>
    Sub Ungültige_Jahreszahl_meldet_und_lässt_die_Tabelle()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        Dim Gemeldet As Boolean
                        Beantworten("Fehleingabe Jahreszahl", Sub(M)
                                                                  Gemeldet = True
                                                                  M.DialogResult = DialogResult.OK
                                                              End Sub)
                        ' 2019 has no data, so the "Fehleingabe Jahreszahl" notice appears and the
                        ' table keeps the four 2024 rows loaded at start.
                        F.BJahr.Text = "2019"
                        F.RadioButton5.PerformClick()
                        Assert.True(Gemeldet)
                        Assert.Equal(4, F.DataGridView1.RowCount)
                    End Sub)
    End Sub

    <Fact>
    Sub Tag_X_zeigt_Tages_und_Stundenzeilen_und_Stundendiagramm()
        AufUIThread(Sub()
                        Dim Ordner As String = TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        F.DateTimePicker1.Value = #3/15/2024#
                        F.DateTimePicker1.Checked = True
                        Antworten("EnergyAnalyzer", DialogResult.OK) ' eine Fehlermeldung ließe die Punkte fehlen
                        F.RadioButton8.PerformClick()
                        ' The day filter yields the day row followed by its three hour rows.
                        Assert.Equal({"T", "S", "S", "S"}, Spalte(20))
                        Assert.Equal({"00:00", "00:00", "01:00", "02:00"}, Spalte(22))
                        ' Stundendiagramm: die Tageszeile weniger der Stunden außer 00:00 ("No CT" zählt 0), dann die Stundenzeilen
                        Dim Reihen = Fenster.DiagrammAnsichten.Diagramm0.Series
                        ' The first point is the day row minus the hour rows after 00:00. For L1
                        ' that is 12 - (0.5 + 0.25) = 11.25, shown as 1.125; for L3 it is 6 - (1.5
                        ' + 0) = 4.5, shown as 0.45. The hour rows then follow as tenths.
                        Assert.Equal({1.125, 0.1, 0.05, 0.025}, Werte(Reihen("L1")))
                        Assert.Equal({0.45, 0.3, 0.15, 0}, Werte(Reihen("L3")))
                        Assert.Equal("01:00:00", Reihen("L1").Points(2).AxisLabel)
                        ' In the hour chart, the Abschlag line uses one 24th of the daily value.
                        Assert.Equal(Math.Round(CDbl(TagesAbschlag / 24 * 10), 3), Werte(Reihen("Abschlag"))(0))

                        ' zwei Tageszeilen am Tag: jede rechnet mit frischen Summen
                        CsvDateiEinlesen(CsvDatei(Ordner, "Nachtrag-1DAY.csv", Zeile("03/15/2024 03:00:00", "4", "4", "4")))
                        ' A second day row on the same date adds a fifth point, and both day
                        ' points must come out equal at 0.725.
                        F.RadioButton8.PerformClick()
                        Assert.Equal({0.725, 0.1, 0.05, 0.025, 0.725}, Werte(Reihen("L1")))

                        ' "No CT" in der Tageszeile zählt 0
                        F.DateTimePicker1.Value = #1/15/2024# ' fragt im Tagesmodus den Tag neu ab
                        Reihen = Fenster.DiagrammAnsichten.Diagramm0.Series ' neues Diagrammfenster nach dem Datumswechsel
                        ' 15.01 has only a day row, with L1 at 10.5 and L3 at "No CT", so each
                        ' series holds one point.
                        Assert.Equal({1.05}, Werte(Reihen("L1")))
                        Assert.Equal({0.0}, Werte(Reihen("L3")))
                    End Sub)
    End Sub

    <Fact>
    Sub Tag_X_ohne_Datum_meldet()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        ' With no date chosen, the notice is answered and the picker is switched
                        ' back on. The chart button is disabled, and the table keeps its four
                        ' rows.
                        Antworten("Fehlende Eingabe", DialogResult.OK)
                        F.DateTimePicker1.Checked = False
                        F.RadioButton8.PerformClick()
                        Assert.True(F.DateTimePicker1.Checked)
                        Assert.False(F.RadioButton3.Enabled)
                        Assert.Equal(4, F.DataGridView1.RowCount)
                    End Sub)
    End Sub

    <Fact>
    Sub Datumsbereich_und_Mehrfachauswahl_zeigen_die_Tage_dazwischen()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        F.DateTimePicker1.Value = #12/31/2023#
                        F.DateTimePicker2.Value = #2/20/2024#
                        F.DateTimePicker1.Checked = True
                        F.DateTimePicker2.Checked = True
                        ' The range includes both ends and yields day rows only: 31.12.2023, 15.01
                        ' and 20.02.2024.
                        F.RadioButton7.PerformClick()
                        Assert.Equal({"31.12.2023 00:00:00", "15.01.2024 00:00:00", "20.02.2024 00:00:00"}, Spalte(21))

                        ' markierte Zeilen: der Bereich reicht von der ersten bis zur letzten
                        F.BJahr.Text = "ALLE"
                        F.RadioButton5.PerformClick()
                        F.DataGridView1.ClearSelection()
                        ' Under ALLE, rows 1 to 4 are the 2024 day rows. Selecting them enables
                        ' Button6, whose range spans from the first to the last selected date
                        ' (15.01 to 10.05) and returns no hour rows.
                        For Each Nr As Integer In {1, 2, 3, 4}
                            F.DataGridView1.Rows(Nr).Selected = True
                        Next
                        Assert.True(F.Button6.Enabled)
                        F.Button6.PerformClick()
                        Assert.Equal({"15.01.2024 00:00:00", "20.02.2024 00:00:00", "15.03.2024 00:00:00", "10.05.2024 00:00:00"}, Spalte(21))
                    End Sub)
    End Sub

    <Fact>
    Sub Tabellenansicht_Spalten_und_Tasten()
        AufUIThread(Sub()
                        TestDatenbank()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        F.BJahr.Text = "ALLES"
                        F.RadioButton5.PerformClick()
                        F.BJahr.Text = "2024"
                        F.RadioButton2.PerformClick()
                        Assert.Equal(4, F.DataGridView1.RowCount)

                        ' CheckBox6 is expected to hide column 4, and CheckBox7 to show column 19.
                        Auslösen(F.CheckBox6, "OnClick", EventArgs.Empty)
                        Auslösen(F.CheckBox7, "OnClick", EventArgs.Empty)
                        Assert.False(F.DataGridView1.Columns(4).Visible)
                        Assert.True(F.DataGridView1.Columns(19).Visible)
                        ' Key T makes column 20 visible, and F5 puts "4" into status label 7,
                        ' matching the four rows. Escape must set the shared Abbruch flag, which
                        ' is reset just before so the change can be seen.
                        Auslösen(F, "OnKeyDown", New KeyEventArgs(Keys.T))
                        Assert.True(F.DataGridView1.Columns(20).Visible)
                        Auslösen(F, "OnKeyDown", New KeyEventArgs(Keys.F5))
                        Assert.Equal("4", F.ToolStripStatusLabel7.Text)
                        Abbruch = False
                        Auslösen(F, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                        Assert.True(Abbruch)
                    End Sub)
    End Sub

End Class

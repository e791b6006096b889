''' <summary>
''' Drives the settings dialog (Form2) and the dashboard from Form1, reading and answering each
''' window inside a Beantworten handler that fires once a form with the matching title is open.
''' Settings changes are checked in the shared globals, on Form1 and in the INI file. Dashboard
''' figures are collected from its grid into a dictionary keyed by column 0 and compared after the
''' window is closed.
''' </summary>
Public Class FensterTests

    <Fact>
    Sub Einstellungen_Übernehmen_und_Abbrechen()
        AufUIThread(Sub()
                        TestDatenbank(False)
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        Beantworten("Einstellungen", Sub(E)
                                                         Dim Dialog As EnergyAnalyzer.Form2 = CType(E, EnergyAnalyzer.Form2)
                                                         ' Rows are located by the key in column 0 and edited
                                                         ' in column 1, so the test does not depend on row
                                                         ' order.
                                                         Dialog.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(Z) CStr(Z.Cells(0).Value) = "PreisJeKWH1QuartalInEURO").Cells(1).Value = "0,33"
                                                         Dialog.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(Z) CStr(Z.Cells(0).Value) = "Sensor50A3").Cells(1).Value = "Herd"
                                                         Dialog.But_Übernehmen.PerformClick()
                                                     End Sub)
                        F.EinstellungenToolStripMenuItem.PerformClick()
                        ' Übernehmen must reach the global, the label on Form1 and the INI file as
                        ' a key=value line.
                        Assert.Equal("0,33", PreisJeKWH1QuartalInEURO)
                        Assert.Equal("Herd", Sensor50A3)
                        Assert.Equal("0,33", F.Label12.Text)
                        Assert.Contains("PreisJeKWH1QuartalInEURO=0,33", IO.File.ReadAllLines(AppPath() & "EnergieAnalyzer.ini"))

                        Beantworten("Einstellungen", Sub(E)
                                                         Dim Dialog As EnergyAnalyzer.Form2 = CType(E, EnergyAnalyzer.Form2)
                                                         ' Row 0 is edited and then cancelled, so the
                                                         ' database location must not take the new value.
                                                         Dialog.DataGridView1.Rows(0).Cells(1).Value = "/anderswo/"
                                                         Dialog.But_Abbrechen.PerformClick()
                                                     End Sub)
                        F.EinstellungenToolStripMenuItem.PerformClick()
                        Assert.NotEqual("/anderswo/", DatenbankLocation)
                    End Sub)
    End Sub

    <Fact>
    Sub Dashboard_zeigt_die_Kennzahlen_des_Jahres()
        AufUIThread(Sub()
                        TestDatenbank()
                        ' The Q2 price is saved before Form1 opens, so the dashboard reads it; Q1
                        ' keeps the default of 0,30.
                        PreisJeKWH2QuartalInEURO = "0,40"
                        SpeichernINI()
                        Dim F As EnergyAnalyzer.Form1 = Fenster.Form1
                        F.Show()
                        Dim Kennzahlen As New Dictionary(Of String, String)
                        Beantworten("Dashboard", Sub(D)
                                                     For Each Z As DataGridViewRow In CType(D, EnergyAnalyzer.Dashboard).DataGridView1.Rows
                                                         Kennzahlen(CStr(Z.Cells(0).Value)) = CStr(Z.Cells(1).Value)
                                                     Next
                                                     CType(D, EnergyAnalyzer.Dashboard).But_Schließen.PerformClick()
                                                 End Sub)
                        F.RadioButton4.PerformClick()
                        ' Q1: 30,5 + 37 + 40 kWh zu 0,30 €; Q2: 43 kWh zu 0,40 €; vier Monate mit Zeilen
                        Assert.Equal("107,50", Kennzahlen("1. Quartal kWh"))
                        Assert.Equal("32,25", Kennzahlen("1. Quartal Kosten €"))
                        Assert.Equal("17,20", Kennzahlen("2. Quartal Kosten €"))
                        Assert.Equal("0,00", Kennzahlen("3. Quartal kWh"))
                        ' The year totals are 107.5 + 43 = 150.5 kWh and 32.25 + 17.20 = 49.45 €
                        ' in energy cost. The base price is 4 months × 10 = 40 €, and the payments
                        ' are 4 × 60 = 240 €.
                        Assert.Equal("150,50", Kennzahlen("Jahr kWh"))
                        Assert.Equal("49,45", Kennzahlen("Jahr Energiekosten €"))
                        Assert.Equal("40,00", Kennzahlen("Jahr Grundpreis € (4 Monate)"))
                        Assert.Equal("240,00", Kennzahlen("Jahr Abschläge €"))
                        ' The difference is 240 - 49.45 - 40 = 150.55, so the base price counts as
                        ' a cost. Per person, 150.5 kWh over the default of 2 persons gives 75.25.
                        Assert.Equal("150,55", Kennzahlen("Differenz € (Abschläge - Kosten)"))
                        Assert.Equal("75,25", Kennzahlen("kWh je Person"))
                    End Sub)
    End Sub

End Class

''' <summary>
''' Checks start-up and settings persistence. On opening, Form1 shows the 2024 day rows and the
''' payment and prices from the INI. LadenINI and SpeichernINI round-trip the shared globals through
''' EnergieAnalyzer.ini in AppPath, and the quit button saves them. The Info window shows the
''' program folder and version. Globals are changed and saved before Form1.Show so that the form
''' reads the new values.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Start_zeigt_die_Tageszeilen_des_Jahres_und_die_Festwerte()
        AufUIThread(Sub()
                        TestDatenbank()
                        ' The monthly payment and the Q3 price are saved before the form opens, so
                        ' Label11 and Label19 must show them.
                        MonatlicheAbschlagsZahlungInEuro = "75"
                        PreisJeKWH3QuartalInEURO = "0,35"
                        SpeichernINI()
                        Fenster.Form1.Show()
                        Assert.Equal({"15.01.2024 00:00:00", "20.02.2024 00:00:00", "15.03.2024 00:00:00", "10.05.2024 00:00:00"}, Spalte(21))
                        Assert.Equal({"T", "T", "T", "T"}, Spalte(20))
                        Assert.Equal("75", Fenster.Form1.Label11.Text)
                        ' ein Quartalspreis "0" zeigt den des ersten Quartals
                        Assert.Equal("0,30", Fenster.Form1.Label9.Text)
                        Assert.Equal("0,35", Fenster.Form1.Label19.Text)
                    End Sub)
    End Sub

    <Fact>
    Sub Einstellungen_werden_gespeichert_und_gelesen()
        AufUIThread(Sub()
                        IO.File.Delete(AppPath() & "EnergieAnalyzer.ini")
                        ' Without an INI file, LadenINI falls back to defaults: the database in
                        ' AppPath named EmporiaVUE21.MDB, a 60 € payment, a 10 € base price, 0,30
                        ' € per kWh and 2 persons.
                        LadenINI()
                        Assert.Equal(AppPath(), DatenbankLocation)
                        Assert.Equal("EmporiaVUE21.MDB", DatenbankName)
                        Assert.Equal({"60", "10", "0,30", "0", "2"}, {MonatlicheAbschlagsZahlungInEuro, MonatlicherStromGrundpreisInEURO, PreisJeKWH1QuartalInEURO, PreisJeKWH4QuartalInEURO, PersonenProHaushalt})
                        Assert.Equal({2, 3}, {Linienbreite, AbschlagLinien})
                        Assert.Equal({"S01", "S16"}, {Sensor50A1, Sensor50A16})

                        ' A string, an integer, a sensor name and the record counter must each
                        ' survive a save followed by a reload.
                        PreisJeKWH2QuartalInEURO = "0,28"
                        Linienbreite = 4
                        Sensor50A9 = "Herd"
                        BStandZ = 123
                        SpeichernINI()
                        LadenINI()
                        Assert.Equal("0,28", PreisJeKWH2QuartalInEURO)
                        Assert.Equal(4, Linienbreite)
                        Assert.Equal("Herd", Sensor50A9)
                        Assert.Equal(123, BStandZ)
                    End Sub)
    End Sub

    <Fact>
    Sub Beenden_Knopf_schließt_und_speichert_die_Einstellungen()
        AufUIThread(Sub()
                        TestDatenbank(False)
                        Fenster.Form1.Show()
                        ' The change is made after start and never saved by the test, so reading 4
                        ' after LadenINI shows that the quit button wrote the INI.
                        PersonenProHaushalt = "4"
                        Fenster.Form1.But_Beenden.PerformClick()
                        Assert.False(Fenster.Form1.Visible)
                        LadenINI()
                        Assert.Equal("4", PersonenProHaushalt)
                    End Sub)
    End Sub

    <Fact>
    Sub Info_zeigt_Programmordner_und_Version()
        AufUIThread(Sub()
                        TestDatenbank(False)
                        Fenster.Form1.Show()
                        Dim Pfad As String = "", Version As String = "", Tipp As Boolean
                        ' Button2 must make the tip visible. The version label must read "V" plus
                        ' the first three parts of the assembly version.
                        Beantworten("Information", Sub(F)
                                                Dim Info As EnergyAnalyzer.Info = CType(F, EnergyAnalyzer.Info)
                                                Pfad = Info.Anwendungspfad.Text
                                                Version = Info.Label5.Text
                                                Info.Button2.PerformClick()
                                                Tipp = Info.Tipp.Visible
                                                Info.Button1.PerformClick()
                                            End Sub)
                        Fenster.Form1.InfoToolStripMenuItem1.PerformClick()
                        Assert.Equal(AppPath(), Pfad)
                        Assert.Equal("V" & GetType(EnergyAnalyzer.Info).Assembly.GetName().Version.ToString(3), Version)
                        Assert.True(Tipp)
                    End Sub)
    End Sub

End Class

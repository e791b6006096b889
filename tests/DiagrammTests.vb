Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Opens the chart window through RadioButton3 on the TestDatenbank data and checks chart types,
''' point values and 3D settings across Diagramm0, 1, 3 and 4. Werte rounds each Y value to three
''' places, so expected numbers are compared at that precision.
''' </summary>
Public Class DiagrammTests

    <Fact>
    Sub Diagrammfenster_öffnet_mit_den_Tageswerten_als_Linie()
        AufUIThread(Sub()
                        TestDatenbank()
                        Fenster.Form1.Show()
                        ' With the default year 2024, the four day rows become four points. Each
                        ' point is expected at one tenth of the CSV reading: L1 readings 10.5, 11,
                        ' 12 and 13 give 1.05 to 1.3.
                        Fenster.Form1.RadioButton3.PerformClick()
                        Dim D As EnergyAnalyzer.DiagrammAnsichten = Fenster.DiagrammAnsichten
                        Assert.True(D.Visible)
                        Dim Reihen = D.Diagramm0.Series
                        Assert.Equal(SeriesChartType.Line, Reihen("L1").ChartType)
                        Assert.Equal({1.05, 1.1, 1.2, 1.3}, Werte(Reihen("L1")))
                        ' L1L2L3 sums the three phases and counts "No CT" as 0. For example, 10.5
                        ' + 20 + 0 = 30.5 gives 3.05, and 13 + 23 + 7 = 43 gives 4.3.
                        Assert.Equal({3.05, 3.7, 4.0, 4.3}, Werte(Reihen("L1L2L3")))
                        ' The first point of the Abschlag series is expected at TagesAbschlag *
                        ' 10, rounded as Werte rounds.
                        Assert.Equal(Math.Round(CDbl(TagesAbschlag * 10), 3), Werte(Reihen("Abschlag"))(0))
                        ' Axis labels carry the day and month of each row's date.
                        Assert.Equal("15.01", Reihen("L1").Points(0).AxisLabel)

                        D.RadioB_Spline.Checked = True
                        D.RadioB_Spline.PerformClick()
                        ' Switching to spline changes every phase series, not only the first one,
                        ' as L3 shows.
                        Assert.Equal(SeriesChartType.Spline, Reihen("L3").ChartType)
                    End Sub)
    End Sub

    <Fact>
    Sub Ohne_gültiges_Jahr_öffnet_kein_Diagramm()
        AufUIThread(Sub()
                        TestDatenbank()
                        Fenster.Form1.Show()
                        Fenster.Form1.BJahr.Text = "ALLE"
                        Fenster.Form1.RadioButton3.PerformClick()
                        ' ALLE is not a single year, so no chart window becomes visible and the
                        ' status bar explains why.
                        Assert.Equal("Keine gültige Jahresangabe zum Darstellen eines Diagramms!", Fenster.Form1.ToolStripStatusLabel6.Text)
                        Assert.False(Fenster.DiagrammAnsichten.Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub Balken_Säulen_Torte_und_gestapelt()
        AufUIThread(Sub()
                        TestDatenbank()
                        Fenster.Form1.Show()
                        Fenster.Form1.RadioButton3.PerformClick()
                        Dim D As EnergyAnalyzer.DiagrammAnsichten = Fenster.DiagrammAnsichten

                        D.RadioB_Balken.Checked = True
                        D.RadioB_Balken.PerformClick()
                        ' Bar charts live in Diagramm1: the L2 readings 20 to 23 appear as 2.0 to
                        ' 2.3.
                        Assert.Equal(SeriesChartType.Bar, D.Diagramm1.Series("L2").ChartType)
                        Assert.Equal({2.0, 2.1, 2.2, 2.3}, Werte(D.Diagramm1.Series("L2")))
                        D.RadioB_Säulen.Checked = True
                        D.RadioB_Säulen.PerformClick()
                        ' Switching to columns changes the phase series but leaves series 0 as a
                        ' line.
                        Assert.Equal(SeriesChartType.Line, D.Diagramm1.Series(0).ChartType)
                        Assert.Equal(SeriesChartType.Column, D.Diagramm1.Series("L2").ChartType)

                        ' Torte: Summen der Sensoren 1 bis 8; "No CT" zählt 0
                        D.RadioB_Torten.Checked = True
                        D.RadioB_Torten.PerformClick()
                        Dim Torte As Series = D.Diagramm3.Series(0)
                        Assert.Equal(SeriesChartType.Pie, Torte.ChartType)
                        ' These are the yearly 2024 sensor sums as tenths. S1 is 1.5 + 2 + 2 + 2 =
                        ' 7.5, giving 0.75. S2 contains one "No CT" and sums to 6, giving 0.6.
                        ' Every other sensor sums to 8, giving 0.8.
                        Assert.Equal({0.75, 0.6, 0.8, 0.8, 0.8, 0.8, 0.8, 0.8}, Werte(Torte))
                        Assert.Equal("S01", Torte.Points(0).AxisLabel)

                        ' gestapelt: nur angehakte Reihen bekommen Punkte
                        D.CheckBox3.Checked = False
                        ' CheckBox3 governs L2: unchecking it before stacking leaves L2 with no
                        ' points and disabled, while L1 keeps its four values.
                        D.RadioB_StackedBar100.Checked = True
                        D.RadioB_StackedBar100.PerformClick()
                        Assert.Equal(SeriesChartType.StackedBar100, D.Diagramm4.Series("L1").ChartType)
                        Assert.Equal({1.05, 1.1, 1.2, 1.3}, Werte(D.Diagramm4.Series("L1")))
                        Assert.Empty(D.Diagramm4.Series("L2").Points)
                        Assert.False(D.Diagramm4.Series("L2").Enabled)

                        ' Jahr ohne Tageszeilen: Torte und gestapelt bleiben leer
                        Fenster.Form1.BJahr.Text = "2022"
                        ' 2022 has no rows, so after reloading the table the pie and stacked
                        ' charts must end up empty. The cursor must also be back at the default.
                        Fenster.Form1.RadioButton5.PerformClick()
                        D.RadioB_Torten.Checked = True
                        D.RadioB_Torten.PerformClick()
                        Assert.Empty(Torte.Points)
                        Assert.Equal(Cursors.Default, D.Cursor)
                        D.RadioB_StackedBar.Checked = True
                        D.RadioB_StackedBar.PerformClick()
                        Assert.Empty(D.Diagramm4.Series("L1").Points)
                    End Sub)
    End Sub

    <Fact>
    Sub Reihen_ein_und_aus_und_3D_Einstellungen()
        AufUIThread(Sub()
                        TestDatenbank()
                        Fenster.Form1.Show()
                        Fenster.Form1.RadioButton3.PerformClick()
                        Dim D As EnergyAnalyzer.DiagrammAnsichten = Fenster.DiagrammAnsichten

                        ' OnClick is raised through reflection. The first click unchecks CheckBox2
                        ' and hides L1 in the line, bar and stacked charts; the second click shows
                        ' it again.
                        Auslösen(D.CheckBox2, "OnClick", EventArgs.Empty)
                        Assert.False(D.CheckBox2.Checked)
                        Assert.All({D.Diagramm0, D.Diagramm1, D.Diagramm4}, Sub(Diagramm) Assert.False(Diagramm.Series("L1").Enabled))
                        Auslösen(D.CheckBox2, "OnClick", EventArgs.Empty)
                        Assert.True(D.Diagramm0.Series("L1").Enabled)

                        D.RadioB_3D.Checked = True
                        ' 3D mode enables the rotation group. The three NumericUpDown controls
                        ' then feed rotation, perspective and inclination to all four charts at
                        ' once.
                        D.RadioB_3D.PerformClick()
                        Assert.True(D.Gro_3DRotation.Enabled)
                        Assert.True(D.Diagramm0.ChartAreas(0).Area3DStyle.Enable3D)
                        D.NumericUpDown1.Value = 100
                        D.NumericUpDown2.Value = 20
                        D.NumericUpDown3.Value = 40
                        Assert.All({D.Diagramm0, D.Diagramm1, D.Diagramm3, D.Diagramm4}, Sub(Diagramm)
                                                                                              Assert.Equal(100, Diagramm.ChartAreas(0).Area3DStyle.Rotation)
                                                                                              Assert.Equal(20, Diagramm.ChartAreas(0).Area3DStyle.Perspective)
                                                                                              Assert.Equal(40, Diagramm.ChartAreas(0).Area3DStyle.Inclination)
                                                                                          End Sub)
                        ' Button4 is expected to leave the pie chart at a rotation of 165. Button2
                        ' is expected to put Diagramm0 back to 25, 5 and 10.
                        D.Button4.PerformClick()
                        Assert.Equal(165, D.Diagramm3.ChartAreas(0).Area3DStyle.Rotation)
                        D.Button2.PerformClick()
                        Assert.Equal({25, 5, 10}, {D.Diagramm0.ChartAreas(0).Area3DStyle.Rotation, D.Diagramm0.ChartAreas(0).Area3DStyle.Perspective, D.Diagramm0.ChartAreas(0).Area3DStyle.Inclination})
                        D.RadioB_2D.Checked = True
                        ' Returning to 2D switches Enable3D off again.
                        D.RadioB_2D.PerformClick()
                        Assert.False(D.Diagramm0.ChartAreas(0).Area3DStyle.Enable3D)
                    End Sub)
    End Sub

End Class

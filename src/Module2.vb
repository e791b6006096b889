' Builds the consumption charts on the DiagrammAnsichten form from the rows in
' Form1.DataGridView1, with one routine per chart control. DiagrammArt0, DiagrammArt1 and
' DiagrammArt4 refill the Verbrauch table, clear five series and walk the grid rows. For each row
' they add the three phase values, their total and a constant instalment line. DiagrammArt3
' instead rebinds the grid to a year-filtered OleDb query and totals sixteen sensor columns into
' one pie series. All routines read cells by fixed position: 1 to 3 for the phases, 4 to 19 for
' the sensors, 20 for a type code, 21 for the date subtitle and 22 for the "00:00" test. EinAus
' only copies the display checkboxes into the series Enabled flags.
Imports System.Data.OleDb
Module Module2
    ''' <summary>
    ''' Draws Diagramm0 as a line or spline chart of the three phases, their total and the
    ''' instalment line. StdFlag chooses between hourly labels taken from cell 0 and daily labels
    ''' taken from cell 21. At the end the display checkboxes decide which of the five series are
    ''' visible.
    ''' </summary>
    Public Sub DiagrammArt0(Titeltext As String, AbbDia As Integer)
        ' The picker value is turned into text, cut to its first 10 characters and turned back
        ' into a Date, which drops the time part. For example, "12.03.2020 14:30:00" becomes
        ' 12.03.2020. This works only while the current culture writes the date part in the first
        ' 10 characters.
        Dim DAT1 As Date = Left(Form1.DateTimePicker1.Value, 10)
        Dim DAT2 As Date = Left(Form1.DateTimePicker2.Value, 10)
        Dim Strde As String = DAT1
        Dim Stren As String = DAT2
        Dim Wert1, Wert2, Wert3, Wert4 As Single
        Dim WertL1 As Single = 0
        Dim WertL2 As Single = 0
        Dim WertL3 As Single = 0
        ' NullCheck is True after the three-phase subtraction below has already set Wert1 to Wert4
        ' for the current row. In that case the per-row fallback is skipped.
        Dim NullCheck As Boolean = False
        Dim TagesAbschlagEuro As Single
        Dim StundenAbschlagEuro As Single
        Dim Uhrzeiten() As String = Nothing
        ' This is the instalment left after the base price, scaled to a day and divided by the
        ' unit price. With 80, 10 and 30: (80 - 10) * 12 * 100 = 84000, / 365 ≈ 230.14, / 30 ≈
        ' 7.67. The literals are Double, so a price of zero gives Infinity rather than an
        ' exception.
        TagesAbschlagEuro = ((MonatlicheAbschlagsZahlungInEuro - MonatlicherStromGrundpreisInEURO) * 12.0# * 100.0# / 365.0#) / PreisJeKWH1QuartalInEURO
        ' The hourly share is the daily value over 24 hours. Continuing the example, 7.67 / 24 ≈
        ' 0.32.
        StundenAbschlagEuro = TagesAbschlagEuro / 24
        ' Uhrzeiten holds one X label per grid row, indexed like the rows, and is sized from the
        ' row count at this point. With zero rows the upper bound is -1, which gives an empty
        ' array, and the loop below does not run.
        ReDim Uhrzeiten(Form1.DataGridView1.RowCount - 1)


        'DIAGRAMM 
        DiagrammAnsichten.Diagramm0.Dock = DockStyle.Fill
        ' Each routine docks its own chart to Fill and brings it to the front. The chart drawn
        ' last therefore covers the others in the same area.
        DiagrammAnsichten.Diagramm0.BringToFront()
        '########################################################################
        'Das Diagramm wurde sichtbar gemacht 	
        '########################################################################

        'Einen neuen Verbrauch abholen
        Form1.VerbrauchTableAdapter.Fill(Form1.EmporiaVUE21DataSet.Verbrauch)

        ' These calls repaint the grid after the refill, so the rows read below are the ones now
        ' shown.
        Form1.DataGridView1.Refresh()
        Form1.DataGridView1.Update()
        'Diagramm-Art ändern

        Try 'Hier wird das Diagramm in der Form ganz oben angelegt 
            ' Both radio buttons set all five series. If neither is checked, the series keep the
            ' chart type they already had.
            If DiagrammAnsichten.RadioB_Spline.Checked = True Then
                DiagrammAnsichten.Diagramm0.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                DiagrammAnsichten.Diagramm0.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                DiagrammAnsichten.Diagramm0.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                DiagrammAnsichten.Diagramm0.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                DiagrammAnsichten.Diagramm0.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.Spline

            ElseIf DiagrammAnsichten.RadioB_Line.Checked = True Then
                DiagrammAnsichten.Diagramm0.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
                DiagrammAnsichten.Diagramm0.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.Line
                DiagrammAnsichten.Diagramm0.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.Line
                DiagrammAnsichten.Diagramm0.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.Line
                DiagrammAnsichten.Diagramm0.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.Line
            End If
            ' The 3D flag is set on chart area 0 only, independent of the Spline or Line choice.
            If DiagrammAnsichten.RadioB_3D.Checked = True Then
                DiagrammAnsichten.Diagramm0.ChartAreas(0).Area3DStyle.Enable3D = True
            Else
                DiagrammAnsichten.Diagramm0.ChartAreas(0).Area3DStyle.Enable3D = False
            End If

        Catch
        End Try

        ' Unlike the block above, this Try reports its errors, because a failure here leaves the
        ' chart partly filled.
        Try

            ' The wait cursor is set on the whole DiagrammAnsichten form and is reset in the last
            ' Try of this routine.
            DiagrammAnsichten.Cursor = Cursors.WaitCursor 'Der kleine Kreisel wird angezeigt 
            'Hier wird das Diagramm aufgebaut
            DiagrammAnsichten.Diagramm0.Series(0).Points.Invalidate() 'Erneuern
            ' Each of the five series is emptied before the loop, so a rerun replaces the points
            ' instead of appending to the previous ones.
            DiagrammAnsichten.Diagramm0.Series(0).Points.Clear() '//clear series points 
            DiagrammAnsichten.Diagramm0.Series(1).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm0.Series(1).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm0.Series(2).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm0.Series(2).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm0.Series(3).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm0.Series(3).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm0.Series(4).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm0.Series(4).Points.Clear() '//clear series points

            ' With an empty grid nothing is added, and the chart shows only empty series after the
            ' clear above.
            If Form1.DataGridView1.RowCount > 0 Then 'Diagramm wird mit Inhalt gefüllt
                For Label_Zähler = 0 To Form1.DataGridView1.RowCount - 1 'wenn noch etwas drin steht

                    ' StdFlag is read on every row but is not changed inside the loop, so all rows
                    ' of one call use the same branch.
                    If StdFlag = True Then
                        DiagrammAnsichten.Diagramm0.Titles(0).Text = "Stundenverbrauch " & Form1.BJahr.Text
                        ' The last 8 characters of cell 0 serve as the hour label. For example,
                        ' "12.03.2020 14:00:00" gives "14:00:00".
                        Uhrzeiten(Label_Zähler) = Right(Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value.ToString, 8)
                        DiagrammAnsichten.Diagramm0.ChartAreas(0).AxisX.Title = "Uhrzeit (Std)"
                        ' The instalment series gets the same value at every X label, so it draws
                        ' as a flat reference line. It is plotted ten times larger, for example
                        ' 0.32 as 3.2.
                        DiagrammAnsichten.Diagramm0.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), StundenAbschlagEuro * 10)
                        If Label_Zähler = 0 Then
                            Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value
                        End If
                    Else
                        DiagrammAnsichten.Diagramm0.Titles(0).Text = "Tagesverbrauch " & Form1.BJahr.Text '"Tagesverbrauch"
                        ' The subtitle puts the last row's date first and row 0's date second,
                        ' each cut to 10 characters. It is set only in the daily branch, so in
                        ' hourly mode it keeps its previous text.
                        DiagrammAnsichten.Diagramm0.Titles(1).Text = Left(Form1.DataGridView1.Rows(Form1.DataGridView1.RowCount - 1).Cells(21).Value.ToString, 10) & " - " & Left(Form1.DataGridView1.Rows(0).Cells(21).Value.ToString, 10)
                        ' The first 5 characters of cell 21 serve as the day label. For example,
                        ' "12.03.2020" gives "12.03".
                        Uhrzeiten(Label_Zähler) = Left(Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value.ToString, 5)
                        DiagrammAnsichten.Diagramm0.ChartAreas(0).AxisX.Title = "TAGE"
                        DiagrammAnsichten.Diagramm0.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), TagesAbschlagEuro * 10)
                        If Label_Zähler = 0 Then
                            Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value
                        End If
                    End If

                    ' InStr gives the 1-based position of an uppercase "T" in cell 20, or 0; the
                    ' compare is binary, so "t" does not match. And combines this Integer with the
                    ' Boolean StdFlag, where True counts as -1. So position 3 And -1 gives 3,
                    ' which is non-zero and passes, while position 0 or StdFlag False gives 0.
                    If InStr(Form1.DataGridView1.Rows(Label_Zähler).Cells(20).Value.ToString, "T", CompareMethod.Binary) And StdFlag = True Then
                        'Drei Phasen werden dargestellt
                        WertL1 = 0 : WertL2 = 0 : WertL3 = 0 'Summen für jede Tageszeile neu
                        ' The sum starts at row 1 because row 0 is the value that the sums are
                        ' subtracted from below. With a single row the loop body never runs and
                        ' the sums stay 0.
                        For x = 1 To Form1.DataGridView1.RowCount - 1 'Zwischen nullstunden werden NULLEN noch vorhan 20.01.2020
                            ' Each later row is tested on its own: rows with "00:00" in cell 22 stay
                            ' out of the sums, and "No CT" counts as zero.
                            If Form1.DataGridView1.Rows(x).Cells(22).Value <> "00:00" Then
                                ' IIf returns Object, and += converts it to Single. A "No CT" cell
                                ' therefore adds 0 and any other cell adds its numeric value.
                                WertL1 += IIf(Form1.DataGridView1.Rows(x).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(1).Value)
                                WertL2 += IIf(Form1.DataGridView1.Rows(x).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(2).Value)
                                WertL3 += IIf(Form1.DataGridView1.Rows(x).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(3).Value)
                            Else
                            End If
                        Next
                        ' Row 0 minus the sum of the later rows. Example: row 0 holds 100 and rows
                        ' 1 and 2 hold 30 and 20, giving 50. A "No CT" in row 0 counts as zero.
                        Wert1 = IIf(Form1.DataGridView1.Rows(0).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(1).Value) - WertL1
                        Wert2 = IIf(Form1.DataGridView1.Rows(0).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(2).Value) - WertL2
                        Wert3 = IIf(Form1.DataGridView1.Rows(0).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(3).Value) - WertL3
                        ' Wert4 is the total of the three phase differences, which feeds the
                        ' L1L2L3 series.
                        Wert4 = Wert1 + Wert2 + Wert3
                        ' The sums and row 0 do not depend on Label_Zähler. Every row that passes
                        ' the test above therefore gets the same four values.
                        NullCheck = True
                    Else
                        NullCheck = False
                    End If

                    ' This is the fallback for rows that failed the "T" test. They plot their own
                    ' cells 1 to 3 instead of a difference against row 0.
                    If NullCheck = False Then
                        ' Each phase is checked on its own, so one "No CT" zeroes only that phase.
                        ' For example, 120, "No CT", 80 gives 120, 0, 80 and a total of 200.
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value <> "No CT" Then
                            Wert1 = Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value
                        Else
                            Wert1 = 0
                        End If
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value <> "No CT" Then
                            Wert2 = Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value
                        Else
                            Wert2 = 0
                        End If
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value <> "No CT" Then
                            Wert3 = Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value
                        Else
                            Wert3 = 0
                        End If
                        Wert4 = Wert1 + Wert2 + Wert3
                        NullCheck = False
                    End If
                    ' Phase values and totals are plotted at a tenth of their grid value, for
                    ' example 1234 as 123.4, while the instalment line above is multiplied by 10.
                    DiagrammAnsichten.Diagramm0.Series("L1L2L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert4 / 10)
                    DiagrammAnsichten.Diagramm0.Series("L1").Points.AddXY(Uhrzeiten(Label_Zähler), Wert1 / 10)
                    DiagrammAnsichten.Diagramm0.Series("L2").Points.AddXY(Uhrzeiten(Label_Zähler), Wert2 / 10)
                    DiagrammAnsichten.Diagramm0.Series("L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert3 / 10)
                Next 'finish diagram 

            End If

        Catch ex As Exception
            ' An exception ends the row loop. Points added before it stay on the chart, the full
            ' exception text appears in a message box, and the routine goes on to the visibility
            ' step below.
            MsgBox(ex.ToString)
        Finally
        End Try
        ' Checkbox-to-series pairing: CheckBox1 to series 0, CheckBox5 to series 1, and CheckBox2
        ' to CheckBox4 to series 2 to 4. EinAus and DiagrammArt4 use the same pairing. An
        ' unchecked box hides its series.
        Try
            'Die Anzeige-Checkboxen überprüfen ob die Kurve angezeigt wird
            DiagrammAnsichten.Diagramm0.Series.Item(0).Enabled = DiagrammAnsichten.CheckBox1.Checked
            DiagrammAnsichten.Diagramm0.Series.Item(1).Enabled = DiagrammAnsichten.CheckBox5.Checked
            DiagrammAnsichten.Diagramm0.Series.Item(2).Enabled = DiagrammAnsichten.CheckBox2.Checked
            DiagrammAnsichten.Diagramm0.Series.Item(3).Enabled = DiagrammAnsichten.CheckBox3.Checked
            DiagrammAnsichten.Diagramm0.Series.Item(4).Enabled = DiagrammAnsichten.CheckBox4.Checked

            'Form mit den InhalteN
            DiagrammAnsichten.Diagramm0.Update()
            ' Bringing the chart to the front again after Update keeps it above the other charts
            ' that share the same area.
            DiagrammAnsichten.Diagramm0.BringToFront()
            ' The cursor is reset inside this Try. If an earlier line here throws, the empty Catch
            ' skips the reset.
            DiagrammAnsichten.Cursor = Cursors.Default 'Der kleine Kreisel wird wenieder ausgeschaltet
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Draws Diagramm1 from the same rows and with the same value rules as DiagrammArt0, but as
    ''' column or bar charts. It does not apply the display checkboxes at the end, so its series
    ''' keep whatever Enabled flags they had, such as those last set by EinAus.
    ''' </summary>
    Public Sub DiagrammArt1(Titeltext As String, AbbDia As Integer)
        ' The dates are cut to the date part in the same way as in DiagrammArt0.
        Dim DAT1 As Date = Left(Form1.DateTimePicker1.Value, 10)
        Dim DAT2 As Date = Left(Form1.DateTimePicker2.Value, 10)
        Dim Strde As String = DAT1
        Dim Stren As String = DAT2
        Dim Wert1, Wert2, Wert3, Wert4 As Single
        Dim WertL1 As Single = 0
        Dim WertL2 As Single = 0
        Dim WertL3 As Single = 0
        Dim NullCheck As Boolean = False
        Dim TagesAbschlagEuro As Single
        Dim StundenAbschlagEuro As Single
        Dim Uhrzeiten() As String = Nothing
        ' The instalment formula is the same as in DiagrammArt0. For example, 80, 10 and 30 give
        ' about 7.67 per day and 0.32 per hour.
        TagesAbschlagEuro = ((MonatlicheAbschlagsZahlungInEuro - MonatlicherStromGrundpreisInEURO) * 12.0# * 100.0# / 365.0#) / PreisJeKWH1QuartalInEURO
        StundenAbschlagEuro = TagesAbschlagEuro / 24
        ' The label array gets one slot per grid row, counted before the refill below. Zero rows
        ' give an empty array.
        ReDim Uhrzeiten(Form1.DataGridView1.RowCount - 1)


        'Einen neuen Verbrauch abholen
        Form1.VerbrauchTableAdapter.Fill(Form1.EmporiaVUE21DataSet.Verbrauch)

        ' The refill and repaint happen before the chart is docked here, which is the reverse of
        ' DiagrammArt0. Both routines still read the grid only after the refill.
        Form1.DataGridView1.Refresh()
        Form1.DataGridView1.Update()

        ' The chart is docked to Fill and raised so that Diagramm1 covers the other charts.
        DiagrammAnsichten.Diagramm1.Dock = DockStyle.Fill
        DiagrammAnsichten.Diagramm1.BringToFront()
        '########################################################################
        'Das Diagramm wurde sichtbar gemacht 	
        '########################################################################

        'Diagramm-Art ändern
        Try 'Hier wird das Diagramm in der Form ganz oben angelegt 
            ' With RadioB_Säulen, series 0 stays a line across the columns while series 1 to 4
            ' become columns.
            If DiagrammAnsichten.RadioB_Säulen.Checked = True Then
                DiagrammAnsichten.Diagramm1.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
                DiagrammAnsichten.Diagramm1.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.Column
                DiagrammAnsichten.Diagramm1.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.Column
                DiagrammAnsichten.Diagramm1.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.Column
                DiagrammAnsichten.Diagramm1.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.Column

            ElseIf DiagrammAnsichten.RadioB_Balken.Checked = True Then
                ' With RadioB_Balken all five series become horizontal bars. If neither option is
                ' checked, the types stay unchanged.
                DiagrammAnsichten.Diagramm1.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.Bar
                DiagrammAnsichten.Diagramm1.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.Bar
                DiagrammAnsichten.Diagramm1.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.Bar
                DiagrammAnsichten.Diagramm1.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.Bar
                DiagrammAnsichten.Diagramm1.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.Bar
            End If
            ' Any exception in this block, including a chart with fewer than five series, is
            ' dropped silently and drawing continues.
            If DiagrammAnsichten.RadioB_3D.Checked = True Then
                DiagrammAnsichten.Diagramm1.ChartAreas(0).Area3DStyle.Enable3D = True
            Else
                DiagrammAnsichten.Diagramm1.ChartAreas(0).Area3DStyle.Enable3D = False
            End If
        Catch
        End Try

        Try
            ' The wait cursor is shown on DiagrammAnsichten and cleared in the final Try.
            DiagrammAnsichten.Cursor = Cursors.WaitCursor 'Der kleine Kreisel wird angezeigt 
            'Hier wird das Diagramm aufgebaut
            DiagrammAnsichten.Diagramm1.Series(0).Points.Invalidate() 'Erneuern
            ' All five series are emptied so that a rerun does not stack new points on the old
            ' ones.
            DiagrammAnsichten.Diagramm1.Series(0).Points.Clear() '//clear series points 
            DiagrammAnsichten.Diagramm1.Series(1).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm1.Series(1).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm1.Series(2).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm1.Series(2).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm1.Series(3).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm1.Series(3).Points.Clear() '//clear series points
            DiagrammAnsichten.Diagramm1.Series(4).Points.Invalidate() 'Erneuern
            DiagrammAnsichten.Diagramm1.Series(4).Points.Clear() '//clear series points

            ' An empty grid leaves the chart with empty series.
            If Form1.DataGridView1.RowCount > 0 Then 'Diagramm wird mit Inhalt gefüllt
                For Label_Zähler = 0 To Form1.DataGridView1.RowCount - 1 'wenn noch etwas drin steht
                    ' StdFlag chooses hourly labels from cell 0 or daily labels from cell 21 for
                    ' every row of this call.
                    If StdFlag = True Then
                        DiagrammAnsichten.Diagramm1.Titles(0).Text = "Stundenverbrauch " & Form1.BJahr.Text
                        'REINFÜGEN 29.08.2019 
                        Uhrzeiten(Label_Zähler) = Right(Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value.ToString, 8)
                        DiagrammAnsichten.Diagramm1.ChartAreas(0).AxisX.Title = "Uhrzeit (Std)"
                        ' The hourly instalment is plotted ten times larger at every label, which
                        ' gives a flat line.
                        DiagrammAnsichten.Diagramm1.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), StundenAbschlagEuro * 10)
                        'bis hierher 29 08 2019
                        If Label_Zähler = 0 Then
                            Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value
                        End If
                    Else
                        DiagrammAnsichten.Diagramm1.Titles(0).Text = "Tagesverbrauch " & Form1.BJahr.Text '"Tagesverbrauch"
                        ' The subtitle shows the last row's date before row 0's date, each cut to
                        ' 10 characters. Hourly mode leaves it unchanged.
                        DiagrammAnsichten.Diagramm1.Titles(1).Text = Left(Form1.DataGridView1.Rows(Form1.DataGridView1.RowCount - 1).Cells(21).Value.ToString, 10) & " - " & Left(Form1.DataGridView1.Rows(0).Cells(21).Value.ToString, 10)
                        ' The first 5 characters of cell 21 become the day label, for example
                        ' "12.03" from "12.03.2020".
                        Uhrzeiten(Label_Zähler) = Left(Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value.ToString, 5)
                        DiagrammAnsichten.Diagramm1.ChartAreas(0).AxisX.Title = "TAGE"
                        ' The daily instalment times 10 is repeated at every day label.
                        DiagrammAnsichten.Diagramm1.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), TagesAbschlagEuro * 10)
                        If Label_Zähler = 0 Then
                            Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value
                        End If
                    End If
                    ' The row must contain an uppercase "T" in cell 20 and StdFlag must be True.
                    ' The Integer And Boolean combination works as described in DiagrammArt0.
                    If InStr(Form1.DataGridView1.Rows(Label_Zähler).Cells(20).Value.ToString, "T", CompareMethod.Binary) And StdFlag = True Then
                        'Drei Phasen werden dargestellt
                        WertL1 = 0 : WertL2 = 0 : WertL3 = 0 'Summen für jede Tageszeile neu
                        ' The rows after row 0 are summed per phase, with "No CT" counting as 0. A
                        ' grid with one row leaves the sums at 0.
                        For x = 1 To Form1.DataGridView1.RowCount - 1 'Zwischen nullstunden werden NULLEN noch vorhan 20.01.2020
                            ' As in DiagrammArt0, each later row is tested on its own.
                            If Form1.DataGridView1.Rows(x).Cells(22).Value <> "00:00" Then
                                WertL1 += IIf(Form1.DataGridView1.Rows(x).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(1).Value)
                                WertL2 += IIf(Form1.DataGridView1.Rows(x).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(2).Value)
                                WertL3 += IIf(Form1.DataGridView1.Rows(x).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(3).Value)
                            Else
                            End If
                        Next
                        ' Row 0 minus the later rows gives each phase value. Because neither part
                        ' depends on Label_Zähler, every qualifying row gets the same numbers.
                        Wert1 = IIf(Form1.DataGridView1.Rows(0).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(1).Value) - WertL1
                        Wert2 = IIf(Form1.DataGridView1.Rows(0).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(2).Value) - WertL2
                        Wert3 = IIf(Form1.DataGridView1.Rows(0).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(3).Value) - WertL3
                        Wert4 = Wert1 + Wert2 + Wert3
                        NullCheck = True
                    Else
                        NullCheck = False
                    End If

                    ' Rows without the "T" mark, or any row when StdFlag is False, use their own
                    ' phase cells.
                    If NullCheck = False Then
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value <> "No CT" Then
                            Wert1 = Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value
                        Else
                            Wert1 = 0
                        End If
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value <> "No CT" Then
                            Wert2 = Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value
                        Else
                            Wert2 = 0
                        End If
                        If Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value <> "No CT" Then
                            Wert3 = Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value
                        Else
                            Wert3 = 0
                        End If
                        ' The total is the plain sum of the three phase values after any "No CT"
                        ' cells were set to 0.
                        Wert4 = Wert1 + Wert2 + Wert3
                        NullCheck = False
                    End If
                    ' All four phase series get a point per row at a tenth of the value. Nothing
                    ' checks the display checkboxes here, unlike DiagrammArt4.
                    DiagrammAnsichten.Diagramm1.Series("L1L2L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert4 / 10)
                    DiagrammAnsichten.Diagramm1.Series("L1").Points.AddXY(Uhrzeiten(Label_Zähler), Wert1 / 10)
                    DiagrammAnsichten.Diagramm1.Series("L2").Points.AddXY(Uhrzeiten(Label_Zähler), Wert2 / 10)
                    DiagrammAnsichten.Diagramm1.Series("L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert3 / 10)
                Next 'ganzes Diagramm Ende 

            End If 'wenn datagrid null größer als null

        Catch ex As Exception
            ' The first failing row ends the loop. The exception text is shown and the points
            ' plotted so far remain.
            MsgBox(ex.ToString)
        Finally
        End Try
        ' Only the repaint and cursor reset happen here. No Enabled flags are set on Diagramm1.
        Try
            'Form mit den InhalteN
            DiagrammAnsichten.Diagramm1.Update()
            DiagrammAnsichten.Diagramm1.BringToFront()
            DiagrammAnsichten.Cursor = Cursors.Default 'Der kleine Kreisel wird wenieder ausgeschaltet
        Catch
        End Try

    End Sub


    '##################################################################################################################################
    '############################################### 2 ################################################################################
    '##################################################################################################################################

    Public Sub DiagrammArt2(Titeltext As String, AbbDia As Integer)

    End Sub


    '##################################################################################################################################
    '############################################### 3 ################################################################################
    '##################################################################################################################################


    Public Sub DiagrammArt3(Titeltext As String, AbbDia As Integer)
        ' Draws Diagramm3 as one pie series of per-sensor totals. Each local variable collects one
        ' grid column over all rows. The grid is first rebound to a query of the day rows whose
        ' GermanDate contains the year typed into BJahr.
        Dim WertSensor50A1 As Single = 0   'Berechnung der sensoren 1 bis 8
        Dim WertSensor50A2 As Single = 0
        Dim WertSensor50A3 As Single = 0
        Dim WertSensor50A4 As Single = 0
        Dim WertSensor50A5 As Single = 0
        Dim WertSensor50A6 As Single = 0
        Dim WertSensor50A7 As Single = 0
        Dim WertSensor50A8 As Single = 0
        ' The second group of eight totals is filled from cells 12 to 19 and shown only when
        ' Form1.CheckBox7 is checked.
        Dim WertSensor50A9 As Single = 0  'Berechnung der sensoren 9 bis 16
        Dim WertSensor50A10 As Single = 0
        Dim WertSensor50A11 As Single = 0
        Dim WertSensor50A12 As Single = 0
        Dim WertSensor50A13 As Single = 0
        Dim WertSensor50A14 As Single = 0
        Dim WertSensor50A15 As Single = 0
        Dim WertSensor50A16 As Single = 0

        Dim NullCheck As Boolean = False


        ' The Jet 4.0 OLE DB provider opens the file named by DatenbankLocation followed directly
        ' by DatenbankName. Nothing is inserted between the two, so one of them must carry the
        ' path separator.
        Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatenbankLocation & DatenbankName & ";"
        Dim Adapter As OleDbDataAdapter
        Dim Table As DataTable
        ' OLE DB uses positional ? markers, so the name "@Jahr" below is ignored and only the
        ' order of added parameters counts. LIKE 'T' has no wildcard, so it matches only SMHTWMJ
        ' values equal to T.
        Adapter = New OleDbDataAdapter("SELECT * FROM Verbrauch WHERE GermanDate LIKE ? AND SMHTWMJ LIKE 'T'", ConnString)
        ' BJahr is wrapped in % wildcards. For example, "2020" becomes "%2020%" and matches any
        ' GermanDate containing 2020, while an empty BJahr becomes "%%" and matches every non-null
        ' date.
        Adapter.SelectCommand.Parameters.AddWithValue("@Jahr", "%" & Form1.BJahr.Text & "%")
        Table = New DataTable
        ' FillSchema adds the source's column definitions and key constraints to Table before Fill
        ' loads the rows.
        Adapter.FillSchema(Table, SchemaType.Source)
        Adapter.Fill(Table)
        ' From here the grid shows only the filtered day rows, and the sums below read them. The
        ' grid stays bound to Table until something rebinds it, so later calls to the other
        ' routines read these rows too.
        Form1.DataGridView1.DataSource = Table
        'Einen neuen Verbrauch abholen
        Form1.VerbrauchTableAdapter.Fill(Form1.EmporiaVUE21DataSet.Verbrauch)

        ' The grid is repainted so that the rebound rows are in place before the chart reads them.
        Form1.DataGridView1.Refresh()
        Form1.DataGridView1.Update()

        'DIAGRAMM 
        DiagrammAnsichten.Diagramm3.Dock = DockStyle.Fill
        ' Diagramm3 is docked to Fill and raised above the other charts.
        DiagrammAnsichten.Diagramm3.BringToFront()
        '########################################################################
        'Das Diagramm wurde sichtbar gemacht 	
        '########################################################################


        'Diagramm-Art ändern

        If DiagrammAnsichten.RadioB_Torten.Checked = True Then
            ' Only the pie option changes the type. Otherwise series 0 keeps whatever type it had,
            ' while the 3D flag below is always set.
            DiagrammAnsichten.Diagramm3.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.Pie
        End If
        If DiagrammAnsichten.RadioB_3D.Checked = True Then
            DiagrammAnsichten.Diagramm3.ChartAreas(0).Area3DStyle.Enable3D = True
        Else
            DiagrammAnsichten.Diagramm3.ChartAreas(0).Area3DStyle.Enable3D = False
        End If
        ' The X axis title is set on chart area 0 on every call, whatever the chart type.
        DiagrammAnsichten.Diagramm3.ChartAreas(0).AxisX.Title = "Sensoren"
        DiagrammAnsichten.Cursor = Cursors.WaitCursor 'Der kleine Kreisel wird angezeigt  					
        ' Sixteen series are cleared although only series 0 receives points below. The chart must
        ' hold at least sixteen series, because an index past the end throws here outside any Try.
        DiagrammAnsichten.Diagramm3.Series(0).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(0).Points.Clear() '//clear series points 
        DiagrammAnsichten.Diagramm3.Series(1).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(1).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(2).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(2).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(3).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(3).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(4).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(4).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(5).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(5).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(6).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(6).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(7).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(7).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(8).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(8).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(9).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(9).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(10).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(10).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(11).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(11).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(12).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(12).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(13).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(13).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(14).Points.Invalidate() 'Erneuern
        DiagrammAnsichten.Diagramm3.Series(14).Points.Clear() '//clear series points
        DiagrammAnsichten.Diagramm3.Series(15).Points.Invalidate() 'Erneuern					
        DiagrammAnsichten.Diagramm3.Series(15).Points.Clear() '//clear series points
        ' This runs outside the Try. With no rows the subtitle keeps its previous text.
        If Form1.DataGridView1.RowCount > 0 Then DiagrammAnsichten.Diagramm3.Titles(1).Text = Left(Form1.DataGridView1.Rows(Form1.DataGridView1.RowCount - 1).Cells(21).Value.ToString, 10) & " - " & Left(Form1.DataGridView1.Rows(0).Cells(21).Value.ToString, 10)
        ' The main title is set outside the Try, so it changes even when the grid is empty.
        DiagrammAnsichten.Diagramm3.Titles(0).ForeColor = Color.ForestGreen
        DiagrammAnsichten.Diagramm3.Titles(0).Text = "Verbrauchsanteile der einzelnen Verbraucher im definierter Zeitspanne"
        Try

            ' G walks every grid row. The totals start at 0 on each call because they are locals.
            Dim G As Integer = 0
            If Form1.DataGridView1.RowCount > 0 Then 'Diagramm wird mit Inhalt gefüllt
                For G = 0 To Form1.DataGridView1.RowCount - 1 'wenn noch etwas drin steht
                    ' A "No CT" cell adds nothing to that sensor's sum. Example: 5, "No CT", 7
                    ' gives 12.
                    ' Cells 4 to 11 feed the first eight sums, cells 12 to 19 the second eight.
                    If Form1.DataGridView1.Rows(G).Cells(4).Value.ToString <> "No CT" Then
                        WertSensor50A1 += Form1.DataGridView1.Rows(G).Cells(4).Value
                    Else : WertSensor50A1 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(5).Value.ToString <> "No CT" Then
                        WertSensor50A2 += Form1.DataGridView1.Rows(G).Cells(5).Value
                    Else : WertSensor50A2 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(6).Value.ToString <> "No CT" Then
                        WertSensor50A3 += Form1.DataGridView1.Rows(G).Cells(6).Value
                    Else : WertSensor50A3 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(7).Value.ToString <> "No CT" Then
                        WertSensor50A4 += Form1.DataGridView1.Rows(G).Cells(7).Value
                    Else : WertSensor50A4 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(8).Value.ToString <> "No CT" Then
                        WertSensor50A5 += Form1.DataGridView1.Rows(G).Cells(8).Value
                    Else : WertSensor50A5 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(9).Value.ToString <> "No CT" Then
                        WertSensor50A6 += Form1.DataGridView1.Rows(G).Cells(9).Value
                    Else : WertSensor50A6 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(10).Value.ToString <> "No CT" Then
                        WertSensor50A7 += Form1.DataGridView1.Rows(G).Cells(10).Value
                    Else : WertSensor50A7 += 0
                    End If

                    If Form1.DataGridView1.Rows(G).Cells(11).Value.ToString <> "No CT" Then
                        WertSensor50A8 += Form1.DataGridView1.Rows(G).Cells(11).Value
                    Else : WertSensor50A8 += 0
                    End If

                    ' Cells 12 to 19 accumulate in the same way into the second group.
                    If Form1.DataGridView1.Rows(G).Cells(12).Value.ToString <> "No CT" Then
                        WertSensor50A9 += Form1.DataGridView1.Rows(G).Cells(12).Value
                    Else : WertSensor50A9 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(13).Value.ToString <> "No CT" Then
                        WertSensor50A10 += Form1.DataGridView1.Rows(G).Cells(13).Value
                    Else : WertSensor50A10 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(14).Value.ToString <> "No CT" Then
                        WertSensor50A11 += Form1.DataGridView1.Rows(G).Cells(14).Value
                    Else : WertSensor50A11 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(15).Value.ToString <> "No CT" Then
                        WertSensor50A12 += Form1.DataGridView1.Rows(G).Cells(15).Value
                    Else : WertSensor50A12 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(16).Value.ToString <> "No CT" Then
                        WertSensor50A13 += Form1.DataGridView1.Rows(G).Cells(16).Value
                    Else : WertSensor50A13 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(17).Value.ToString <> "No CT" Then
                        WertSensor50A14 += Form1.DataGridView1.Rows(G).Cells(17).Value
                    Else : WertSensor50A14 += 0
                    End If
                    ' Calling ToString twice gives the same string as calling it once, so these
                    ' checks match the ones above.
                    If Form1.DataGridView1.Rows(G).Cells(18).Value.ToString.ToString <> "No CT" Then
                        WertSensor50A15 += Form1.DataGridView1.Rows(G).Cells(18).Value
                    Else : WertSensor50A15 += 0
                    End If
                    If Form1.DataGridView1.Rows(G).Cells(19).Value.ToString.ToString <> "No CT" Then
                        WertSensor50A16 += Form1.DataGridView1.Rows(G).Cells(19).Value
                    Else : WertSensor50A16 += 0
                    End If
                Next

                ' Both groups go into series 0, so with both boxes checked the pie has sixteen
                ' slices. Each sum WertSensor50An gets the label Sensor50An and is plotted at a
                ' tenth of its value.
                If Form1.CheckBox6.Checked = True Then
                    'sensoren 1 bis 8
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A1, WertSensor50A1 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A2, WertSensor50A2 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A3, WertSensor50A3 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A4, WertSensor50A4 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A5, WertSensor50A5 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A6, WertSensor50A6 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A7, WertSensor50A7 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A8, WertSensor50A8 / 10)
                End If
                ' With neither CheckBox6 nor CheckBox7 checked, series 0 stays empty and the pie
                ' shows nothing. Only one checked box gives eight slices.
                If Form1.CheckBox7.Checked = True Then
                    'sensoren 9 bis 16
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A9, WertSensor50A9 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A10, WertSensor50A10 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A11, WertSensor50A11 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A12, WertSensor50A12 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A13, WertSensor50A13 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A14, WertSensor50A14 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A15, WertSensor50A15 / 10)
                    DiagrammAnsichten.Diagramm3.Series(0).Points.AddXY(Sensor50A16, WertSensor50A16 / 10)
                End If

            End If

        Catch ex As Exception
            ' A failing cell ends the summing. The exception text is shown and no slices are
            ' added, since the points are added only after the loop.
            MsgBox(ex.ToString)
        Finally
        End Try
        'Form mit den InhalteN
        DiagrammAnsichten.Diagramm3.Update()
        ' The chart is repainted and raised above the others before the wait cursor is cleared.
        DiagrammAnsichten.Diagramm3.BringToFront()
        DiagrammAnsichten.Cursor = Cursors.Default 'Der kleine Kreisel wird wenieder ausgeschaltet


    End Sub


    '##################################################################################################################################
    '############################################### 4 ################################################################################
    '##################################################################################################################################

    Public Sub DiagrammArt4(Titeltext As String, AbbDia As Integer)
        ' Draws Diagramm4 as a stacked chart of the instalment line, the phase total and the three
        ' phases. Unlike DiagrammArt0, it chooses hourly or daily layout by whether Titeltext
        ' contains "TAG :" rather than by StdFlag. It adds points only for series whose checkbox
        ' is checked and skips the rebuild when AbbDia is greater than zero.
        Dim DAT1 As Date = Left(Form1.DateTimePicker1.Value, 10)
        Dim DAT2 As Date = Left(Form1.DateTimePicker2.Value, 10)
        Dim Strde As String = DAT1
        Dim Stren As String = DAT2
        Dim Wert1, Wert2, Wert3, Wert4 As Single
        Dim WertL1 As Single = 0
        Dim WertL2 As Single = 0
        Dim WertL3 As Single = 0
        ' WertAbschlag and WertAbschlagStd hold the daily and hourly instalment times 10 before
        ' they are added.
        Dim WertAbschlag As Single
        Dim WertAbschlagStd As Single
        Dim NullCheck As Boolean = False
        Dim TagesAbschlagEuro As Single
        Dim StundenAbschlagEuro As Single
        Dim Uhrzeiten() As String = Nothing
        ' The formula is the same as in DiagrammArt0. For example, 80, 10 and 30 give about 7.67
        ' per day and 0.32 per hour.
        TagesAbschlagEuro = ((MonatlicheAbschlagsZahlungInEuro - MonatlicherStromGrundpreisInEURO) * 12.0# * 100.0# / 365.0#) / PreisJeKWH1QuartalInEURO
        StundenAbschlagEuro = TagesAbschlagEuro / 24
        ' The label array is sized from the grid row count before the refill. Zero rows give an
        ' empty array.
        ReDim Uhrzeiten(Form1.DataGridView1.RowCount - 1)


        'Einen neuen Verbrauch abholen
        Form1.VerbrauchTableAdapter.Fill(Form1.EmporiaVUE21DataSet.Verbrauch)

        ' The grid is repainted after the refill so that the loop reads the refreshed rows.
        Form1.DataGridView1.Refresh()
        Form1.DataGridView1.Update()

        'DIAGRAMM 
        DiagrammAnsichten.Diagramm4.Dock = DockStyle.Fill
        ' Diagramm4 is docked to Fill and raised above the other charts.
        DiagrammAnsichten.Diagramm4.BringToFront()
        '########################################################################
        'Das Diagramm wurde sichtbar gemacht 	
        '########################################################################

        'Diagramm-Art ändern
        Try 'Hier wird das Diagramm in der Form ganz oben angelegt 
            ' Four stacked layouts are offered, and each sets all five series the same way. With
            ' none checked, the types stay as they were.
            If DiagrammAnsichten.RadioB_StackedBar.Checked = True Then
                DiagrammAnsichten.Diagramm4.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar
                DiagrammAnsichten.Diagramm4.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar
                DiagrammAnsichten.Diagramm4.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar
                DiagrammAnsichten.Diagramm4.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar
                DiagrammAnsichten.Diagramm4.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar

            ElseIf DiagrammAnsichten.RadioB_StackedBar100.Checked = True Then
                DiagrammAnsichten.Diagramm4.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar100
                DiagrammAnsichten.Diagramm4.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar100
                DiagrammAnsichten.Diagramm4.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar100
                DiagrammAnsichten.Diagramm4.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar100
                DiagrammAnsichten.Diagramm4.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.StackedBar100

            ElseIf DiagrammAnsichten.RadioB_Stackedcolum.Checked = True Then
                ' StackedColumn draws the same stacking vertically. The 100 variants below scale
                ' every stack to the full height.
                DiagrammAnsichten.Diagramm4.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                DiagrammAnsichten.Diagramm4.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                DiagrammAnsichten.Diagramm4.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                DiagrammAnsichten.Diagramm4.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                DiagrammAnsichten.Diagramm4.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
            ElseIf DiagrammAnsichten.RadioB_StackedColumn100.Checked = True Then
                DiagrammAnsichten.Diagramm4.Series.Item(0).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
                DiagrammAnsichten.Diagramm4.Series.Item(1).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
                DiagrammAnsichten.Diagramm4.Series.Item(2).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
                DiagrammAnsichten.Diagramm4.Series.Item(3).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
                DiagrammAnsichten.Diagramm4.Series.Item(4).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
            End If
            ' Errors in this block, including missing series, are dropped silently.
            If DiagrammAnsichten.RadioB_3D.Checked = True Then
                DiagrammAnsichten.Diagramm4.ChartAreas(0).Area3DStyle.Enable3D = True
            Else
                DiagrammAnsichten.Diagramm4.ChartAreas(0).Area3DStyle.Enable3D = False
            End If

        Catch
        End Try

        ' The title is set before the AbbDia check, so it is updated even when no points are
        ' rebuilt.
        DiagrammAnsichten.Diagramm4.Titles(0).ForeColor = Color.ForestGreen
        DiagrammAnsichten.Diagramm4.Titles(0).Text = "Anteile der L1 & L2 & L3 am Gesamtverbrauch"
        ' This is outside the Try, as in DiagrammArt3. With no rows the subtitle keeps its
        ' previous text.
        If Form1.DataGridView1.RowCount > 0 Then DiagrammAnsichten.Diagramm4.Titles(1).Text = Left(Form1.DataGridView1.Rows(Form1.DataGridView1.RowCount - 1).Cells(21).Value.ToString, 10) & " - " & Left(Form1.DataGridView1.Rows(0).Cells(21).Value.ToString, 10)
        ' When AbbDia is greater than zero, for example 1, the clear and the rebuild are skipped.
        ' The points from the previous build stay, and only the visibility step below runs. Zero
        ' or a negative value rebuilds.
        If AbbDia > 0 Then
        Else


            ' Errors inside this Try show the full text, as in DiagrammArt0, DiagrammArt1 and
            ' DiagrammArt3.
            Try


                ' The wait cursor is set only on the rebuild path and cleared in the final Try.
                DiagrammAnsichten.Cursor = Cursors.WaitCursor 'Der kleine Kreisel wird angezeigt 
                'Hier wird das Diagramm aufgebaut
                DiagrammAnsichten.Diagramm4.Series(0).Points.Invalidate() 'Erneuern
                ' The five series are emptied before the rebuild. Series whose checkbox is
                ' unchecked stay empty afterwards.
                DiagrammAnsichten.Diagramm4.Series(0).Points.Clear() '//clear series points 
                DiagrammAnsichten.Diagramm4.Series(1).Points.Invalidate() 'Erneuern
                DiagrammAnsichten.Diagramm4.Series(1).Points.Clear() '//clear series points
                DiagrammAnsichten.Diagramm4.Series(2).Points.Invalidate() 'Erneuern
                DiagrammAnsichten.Diagramm4.Series(2).Points.Clear() '//clear series points
                DiagrammAnsichten.Diagramm4.Series(3).Points.Invalidate() 'Erneuern
                DiagrammAnsichten.Diagramm4.Series(3).Points.Clear() '//clear series points
                DiagrammAnsichten.Diagramm4.Series(4).Points.Invalidate() 'Erneuern
                DiagrammAnsichten.Diagramm4.Series(4).Points.Clear() '//clear series points

                ' An empty grid leaves all five series empty.
                If Form1.DataGridView1.RowCount > 0 Then 'Diagramm wird mit Inhalt gefüllt
                    For Label_Zähler = 0 To Form1.DataGridView1.RowCount - 1 'wenn noch etwas drin steht
                        ' The test looks for an uppercase "T" in cell 20 and for "TAG :" in
                        ' Titeltext. The two InStr positions are combined with And bit by bit, and
                        ' the If passes on a non-zero result. For example, positions 1 and 1 give
                        ' 1.
                        If InStr(Form1.DataGridView1.Rows(Label_Zähler).Cells(20).Value.ToString, "T", CompareMethod.Binary) And InStr(Titeltext, "TAG :") Then
                            'Drei Phasen werden dargestellt
                            WertL1 = 0 : WertL2 = 0 : WertL3 = 0 'Summen für jede Tageszeile neu
                            ' The phases of rows 1 onward are summed, leaving out rows whose cell
                            ' 22 is "00:00" and counting "No CT" as 0.
                            For x = 1 To Form1.DataGridView1.RowCount - 1 'Zwischen nullstunden werden NULLEN noch vorhan 20.01.2020
                                If Form1.DataGridView1.Rows(x).Cells(22).Value <> "00:00" Then
                                    WertL1 += IIf(Form1.DataGridView1.Rows(x).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(1).Value)
                                    WertL2 += IIf(Form1.DataGridView1.Rows(x).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(2).Value)
                                    WertL3 += IIf(Form1.DataGridView1.Rows(x).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(x).Cells(3).Value)
                                Else

                                End If
                            Next
                            ' Row 0 minus those sums gives the same three values for every row
                            ' that passes the test.
                            Wert1 = IIf(Form1.DataGridView1.Rows(0).Cells(1).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(1).Value) - WertL1
                            Wert2 = IIf(Form1.DataGridView1.Rows(0).Cells(2).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(2).Value) - WertL2
                            Wert3 = IIf(Form1.DataGridView1.Rows(0).Cells(3).Value = "No CT", 0, Form1.DataGridView1.Rows(0).Cells(3).Value) - WertL3
                            Wert4 = Wert1 + Wert2 + Wert3
                            NullCheck = True
                        Else
                            NullCheck = False
                        End If

                        ' Any occurrence of "TAG :" in Titeltext selects hourly labels from the
                        ' last 8 characters of cell 0.
                        If InStr(Titeltext, "TAG :") > 0 Then
                            Uhrzeiten(Label_Zähler) = Right(Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value.ToString, 8)
                            DiagrammAnsichten.Diagramm4.ChartAreas(0).AxisX.Title = "Uhrzeit (Std)"
                            If Label_Zähler = 0 Then
                                Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value
                            End If
                        Else
                            ' Otherwise the label is the first 5 characters of cell 21, for
                            ' example "12.03".
                            Uhrzeiten(Label_Zähler) = Left(Form1.DataGridView1.Rows(Label_Zähler).Cells(21).Value.ToString, 5)
                            DiagrammAnsichten.Diagramm4.ChartAreas(0).AxisX.Title = "TAGE"
                            If Label_Zähler = 0 Then
                                Strde = Form1.DataGridView1.Rows(Label_Zähler).Cells(0).Value
                            End If
                        End If

                        ' Rows that fail the test use their own cells 1 to 3, with "No CT" read as
                        ' 0.
                        If NullCheck = False Then
                            If Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value <> "No CT" Then
                                Wert1 = Form1.DataGridView1.Rows(Label_Zähler).Cells(1).Value
                            Else
                                Wert1 = 0
                            End If
                            If Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value <> "No CT" Then
                                Wert2 = Form1.DataGridView1.Rows(Label_Zähler).Cells(2).Value
                            Else
                                Wert2 = 0
                            End If
                            If Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value <> "No CT" Then
                                Wert3 = Form1.DataGridView1.Rows(Label_Zähler).Cells(3).Value
                            Else
                                Wert3 = 0
                            End If
                            Wert4 = Wert1 + Wert2 + Wert3
                            NullCheck = False
                        End If
                        ' Each checkbox gates its named series here in the same pairing used for
                        ' Enabled below: CheckBox1 with Abschlag, CheckBox5 with L1L2L3 and
                        ' CheckBox2 to CheckBox4 with L1 to L3. A series left unchecked gets no
                        ' points, so checking it later through EinAus shows an empty series until
                        ' the next rebuild.
                        If DiagrammAnsichten.CheckBox1.Checked Then
                            If InStr(Titeltext, "TAG :") = 0 Then
                                ' Without "TAG :" in Titeltext the daily instalment is used. For
                                ' example, 7.67 is plotted as 76.7 at every day label.
                                WertAbschlag = TagesAbschlagEuro * 10
                                DiagrammAnsichten.Diagramm4.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), WertAbschlag)
                            Else
                                ' With "TAG :" the hourly instalment is used. For example, 0.32 is
                                ' plotted as 3.2 at every hour label.
                                WertAbschlagStd = StundenAbschlagEuro * 10
                                DiagrammAnsichten.Diagramm4.Series("Abschlag").Points.AddXY(Uhrzeiten(Label_Zähler), WertAbschlagStd)
                            End If
                        End If
                        ' Phase values and the total are plotted at a tenth of the grid value, for
                        ' example 1234 as 123.4.
                        If DiagrammAnsichten.CheckBox5.Checked = True Then DiagrammAnsichten.Diagramm4.Series("L1L2L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert4 / 10)
                        If DiagrammAnsichten.CheckBox2.Checked = True Then DiagrammAnsichten.Diagramm4.Series("L1").Points.AddXY(Uhrzeiten(Label_Zähler), Wert1 / 10)
                        If DiagrammAnsichten.CheckBox3.Checked = True Then DiagrammAnsichten.Diagramm4.Series("L2").Points.AddXY(Uhrzeiten(Label_Zähler), Wert2 / 10)
                        If DiagrammAnsichten.CheckBox4.Checked = True Then DiagrammAnsichten.Diagramm4.Series("L3").Points.AddXY(Uhrzeiten(Label_Zähler), Wert3 / 10)
                    Next 'finish diagram 

                End If

            Catch ex As Exception
                ' An exception ends the rebuild. The text is shown and the points already added
                ' remain.
                MsgBox(ex.ToString)
            Finally
            End Try
        End If
        ' This visibility step runs on both paths of the AbbDia check, so even a skipped rebuild
        ' refreshes which series are visible.
        Try
            'Die Anzeige-Checkboxen überprüfen ob die Kurve angezeigt wird
            DiagrammAnsichten.Diagramm4.Series.Item(0).Enabled = DiagrammAnsichten.CheckBox1.Checked
            DiagrammAnsichten.Diagramm4.Series.Item(1).Enabled = DiagrammAnsichten.CheckBox5.Checked
            DiagrammAnsichten.Diagramm4.Series.Item(2).Enabled = DiagrammAnsichten.CheckBox2.Checked
            DiagrammAnsichten.Diagramm4.Series.Item(3).Enabled = DiagrammAnsichten.CheckBox3.Checked
            DiagrammAnsichten.Diagramm4.Series.Item(4).Enabled = DiagrammAnsichten.CheckBox4.Checked

            'Form mit den InhalteN
            DiagrammAnsichten.Diagramm4.Update()
            DiagrammAnsichten.Diagramm4.BringToFront()
            ' On the AbbDia > 0 path no wait cursor was set, and this only sets Default again.
            DiagrammAnsichten.Cursor = Cursors.Default 'Der kleine Kreisel wird wenieder ausgeschaltet
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Copies the display checkboxes into the Enabled flags of series 0 to 4 on Diagramm0,
    ''' Diagramm1 and Diagramm4, with no data reload and no new points. It does not touch Diagramm3,
    ''' and a series enabled here shows only the points from its last build.
    ''' </summary>
    Public Sub EinAus()
        'Die Anzeige-Checkboxen überprüfen ob die Kurve angezeigt wird

        DiagrammAnsichten.Diagramm0.Series.Item(0).Enabled = DiagrammAnsichten.CheckBox1.Checked
        ' Series 1 is set last in each group, which makes no difference to the result because each
        ' flag is independent.
        DiagrammAnsichten.Diagramm0.Series.Item(2).Enabled = DiagrammAnsichten.CheckBox2.Checked
        DiagrammAnsichten.Diagramm0.Series.Item(3).Enabled = DiagrammAnsichten.CheckBox3.Checked
        DiagrammAnsichten.Diagramm0.Series.Item(4).Enabled = DiagrammAnsichten.CheckBox4.Checked
        DiagrammAnsichten.Diagramm0.Series.Item(1).Enabled = DiagrammAnsichten.CheckBox5.Checked


        ' Diagramm1 gets the same pairing, although DiagrammArt1 itself never sets these flags.
        DiagrammAnsichten.Diagramm1.Series.Item(0).Enabled = DiagrammAnsichten.CheckBox1.Checked
        DiagrammAnsichten.Diagramm1.Series.Item(2).Enabled = DiagrammAnsichten.CheckBox2.Checked
        DiagrammAnsichten.Diagramm1.Series.Item(3).Enabled = DiagrammAnsichten.CheckBox3.Checked
        DiagrammAnsichten.Diagramm1.Series.Item(4).Enabled = DiagrammAnsichten.CheckBox4.Checked
        DiagrammAnsichten.Diagramm1.Series.Item(1).Enabled = DiagrammAnsichten.CheckBox5.Checked

        'Die Anzeige-Checkboxen überprüfen ob die Kurve angezeigt wird
        DiagrammAnsichten.Diagramm4.Series.Item(0).Enabled = DiagrammAnsichten.CheckBox1.Checked
        ' Diagramm4 also gets this pairing. Series left empty by DiagrammArt4 become visible but
        ' stay empty until it runs again.
        DiagrammAnsichten.Diagramm4.Series.Item(2).Enabled = DiagrammAnsichten.CheckBox2.Checked
        DiagrammAnsichten.Diagramm4.Series.Item(3).Enabled = DiagrammAnsichten.CheckBox3.Checked
        DiagrammAnsichten.Diagramm4.Series.Item(4).Enabled = DiagrammAnsichten.CheckBox4.Checked
        DiagrammAnsichten.Diagramm4.Series.Item(1).Enabled = DiagrammAnsichten.CheckBox5.Checked

    End Sub


End Module

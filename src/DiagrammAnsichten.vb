' Hosts the program's chart views: four chart controls (Diagramm0, Diagramm1, Diagramm3,
' Diagramm4) whose type and 3D camera are driven from this form's controls. The chart-type radio
' buttons, the 2D/3D switch and the view buttons all lead into DiagrammNeuAufbauen with a numeric
' type code. The three NumericUpDown controls push inclination, perspective and rotation into the
' first chart area of every chart. Line widths come from the shared values AbschlagLinien and
' Linienbreite and are applied again on load and on each paint. Form1 is reached through its
' default instance to read the grid's row count and to switch back to the table view.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Windows

Public Class DiagrammAnsichten

  ''' <summary>
  ''' Order matters here: widths and background are set before the first rebuild. RadioB_Line is
  ''' checked in code, which does not raise its Click handler, so the first build is started
  ''' explicitly. This is the only call that passes 1 as the second argument. Diagramm0 must hold at
  ''' least five series, because indexes 0 to 4 are read without error handling.
  ''' </summary>
  Private Sub DiagrammAnsichten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    ' Series 0 takes the separate AbschlagLinien width; series 1 to 4 share Linienbreite.
    Diagramm0.Series(0).BorderWidth = AbschlagLinien
    Diagramm0.Series(1).BorderWidth = Linienbreite
    Diagramm0.Series(2).BorderWidth = Linienbreite
    Diagramm0.Series(3).BorderWidth = Linienbreite
    Diagramm0.Series(4).BorderWidth = Linienbreite

    ' The file name is appended directly to AppPath()'s result with no separator inserted;
    ' Diagramm3 is not given the background image.
    If FileExists(AppPath() & "DHintergrund.jpg") = True Then
      Diagramm0.ChartAreas(0).BackImage = AppPath() & "DHintergrund.jpg"
      Diagramm0.Update()
      Diagramm1.ChartAreas(0).BackImage = AppPath() & "DHintergrund.jpg"
      Diagramm1.Update()
      Diagramm4.ChartAreas(0).BackImage = AppPath() & "DHintergrund.jpg"
      Diagramm4.Update()
    End If

    ' "#####0" prints at least one digit, so an empty grid shows 0 and 1234 rows show 1234. If the
    ' grid allows adding rows, RowCount includes its blank new row.
    ToolStripStatusLabel2.Text = Format(Form1.DataGridView1.RowCount, "#####0")
    RadioB_Line.Checked = True

    DiagrammNeuAufbauen("", 1, 0)

  End Sub

  ''' <summary>
  ''' Hides rather than closes, so this form instance and its control settings remain for the next
  ''' showing. Checking Form1.RadioButton2 raises its CheckedChanged event on Form1 when it was not
  ''' already checked.
  ''' </summary>
  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    Me.Hide()
    Form1.ToolStripStatusLabel6.Text = "Daten/Tabelle anzeigen!"
    Form1.RadioButton2.Checked = True

  End Sub

  ''' <summary>
  ''' Type codes passed as the third argument are 0 for line and spline, 1 for bar and column, 3 for
  ''' pie, and 4 for all four stacked variants. A RadioButton with AutoCheck sets Checked to true
  ''' before Click is raised, so the clicked type is already the checked one when these handlers
  ''' run.
  ''' </summary>
  Private Sub RadioB_Säulen_Click(sender As Object, e As EventArgs) Handles RadioB_Säulen.Click
    DiagrammNeuAufbauen("", 0, 1)

  End Sub

  Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

  End Sub

  ''' <summary>
  ''' With Option Strict Off, the Double results of the divisions are converted to Integer
  ''' implicitly. For example, a form width of 800 and a container width of 300 give 400 - 150 =
  ''' 250, which centres the container. Button1 stays 50 pixels plus its own width from the right
  ''' edge.
  ''' </summary>
  Private Sub DiagrammAnsichten_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

    Bediencontainer.Left = Me.Width / 2 - Bediencontainer.Width / 2

    Button1.Left = Me.Width - (Button1.Width + 50)

  End Sub

  ''' <summary>
  ''' All five check boxes route to EinAus on Click, which only user clicks raise; the paired
  ''' CheckedChanged handlers stay empty.
  ''' </summary>
  Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
    EinAus()
  End Sub

  Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
    EinAus()
  End Sub

  Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
    EinAus()
  End Sub

  Private Sub CheckBox4_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click
    EinAus()
  End Sub

  Private Sub RadioB_Balken_Click(sender As Object, e As EventArgs) Handles RadioB_Balken.Click
    DiagrammNeuAufbauen("", 0, 1)
  End Sub

  ''' <summary>
  ''' Line and Spline pass identical arguments, so any difference between them is not carried by
  ''' these parameters.
  ''' </summary>
  Private Sub RadioB_Spline_Click(sender As Object, e As EventArgs) Handles RadioB_Spline.Click
    DiagrammNeuAufbauen("", 0, 0)  ' Spline
  End Sub

  Private Sub RadioB_Line_Click(sender As Object, e As EventArgs) Handles RadioB_Line.Click
    DiagrammNeuAufbauen("", 0, 0)
  End Sub

  ''' <summary>
  ''' Gro_3DRotation is usable only in 3D mode. The If chain then rebuilds with the type code of
  ''' whichever chart type is checked, mirroring the per-type Click handlers.
  ''' </summary>
  Private Sub RadioB_2D_Click(sender As Object, e As EventArgs) Handles RadioB_2D.Click
    Gro_3DRotation.Enabled = False
    If RadioB_Line.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Line
    ElseIf RadioB_Spline.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Spline
    ElseIf RadioB_Balken.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Säulen.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Torten.Checked Then
      DiagrammNeuAufbauen("", 0, 3)
    ElseIf RadioB_Doughnut.Checked Then
    ElseIf RadioB_StackedBar.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_Stackedcolum.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedBar100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedColumn100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    End If

  End Sub



  ''' <summary>
  ''' Same dispatch as RadioB_2D_Click, but the rotation controls are enabled first. This chain and
  ''' those in Button2, Button9 and Button4 repeat the same type-to-code mapping, so any change to a
  ''' code must be made in all of them.
  ''' </summary>
  Private Sub RadioB_3D_Click(sender As Object, e As EventArgs) Handles RadioB_3D.Click
    Gro_3DRotation.Enabled = True
    If RadioB_Line.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Line
    ElseIf RadioB_Spline.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Spline
    ElseIf RadioB_Balken.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Säulen.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Torten.Checked Then
      DiagrammNeuAufbauen("", 0, 3)
    ElseIf RadioB_Doughnut.Checked Then
    ElseIf RadioB_StackedBar.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_Stackedcolum.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedBar100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedColumn100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    End If

  End Sub


  Private Sub RadioB_Torten_Click(sender As Object, e As EventArgs) Handles RadioB_Torten.Click
    DiagrammNeuAufbauen("", 0, 3)
  End Sub

  Private Sub RadioB_Doughnut_Click(sender As Object, e As EventArgs) Handles RadioB_Doughnut.Click
  End Sub

  Private Sub RadioB_StackedBar_Click(sender As Object, e As EventArgs) Handles RadioB_StackedBar.Click
    DiagrammNeuAufbauen("", 0, 4)  ' Summensäulen
  End Sub

  Private Sub RadioB_Stackedcolum_Click(sender As Object, e As EventArgs) Handles RadioB_Stackedcolum.Click
    DiagrammNeuAufbauen("", 0, 4)
  End Sub


  Private Sub RadioB_StackedBar100_Click(sender As Object, e As EventArgs) Handles RadioB_StackedBar100.Click
    DiagrammNeuAufbauen("", 0, 4)
  End Sub

  Private Sub RadioButton6_Click(sender As Object, e As EventArgs)
    DiagrammNeuAufbauen("", 0, 6)
    Stop
  End Sub


  Private Sub CheckBox5_Click(sender As Object, e As EventArgs) Handles CheckBox5.Click
    EinAus()

  End Sub

  Private Sub RadioB_StackedColumn100_Click(sender As Object, e As EventArgs) Handles RadioB_StackedColumn100.Click
    DiagrammNeuAufbauen("", 0, 4)
  End Sub

  ''' <summary>
  ''' Resets the 3D camera to inclination 10, perspective 5 and rotation 25. Each assignment raises
  ''' the matching ValueChanged handler only if the value actually changes, and that handler writes
  ''' the value into all four charts. The explicit Update calls refresh the charts even when nothing
  ''' changed. A value outside a NumericUpDown's Minimum or Maximum would throw here.
  ''' </summary>
  Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
    NumericUpDown3.Value = 10
    NumericUpDown2.Value = 5
    NumericUpDown1.Value = 25
    Diagramm0.Update()
    Diagramm1.Update()
    Diagramm3.Update()
    Diagramm4.Update()
    If RadioB_Line.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Line
    ElseIf RadioB_Spline.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Spline
    ElseIf RadioB_Balken.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Säulen.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Torten.Checked Then
      DiagrammNeuAufbauen("", 0, 3)
    ElseIf RadioB_Doughnut.Checked Then
    ElseIf RadioB_StackedBar.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_Stackedcolum.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedBar100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedColumn100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    End If
  End Sub

  ''' <summary>
  ''' On Error Resume Next lets the remaining charts still be updated if one chart area rejects the
  ''' value. For example, Area3DStyle.Inclination accepts only -90 to 90, and the rejecting chart
  ''' keeps its previous setting.
  ''' </summary>
  Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged
    On Error Resume Next

    ' Convert.ToInt32 rounds the Decimal to the nearest integer, with halves going to the even
    ' number, so 10.5 becomes 10.
    Diagramm0.ChartAreas(0).Area3DStyle.Inclination = Convert.ToInt32(NumericUpDown3.Value)
    Diagramm0.Update()
    Diagramm1.ChartAreas(0).Area3DStyle.Inclination = Convert.ToInt32(NumericUpDown3.Value)
    Diagramm1.Update()
    Diagramm3.ChartAreas(0).Area3DStyle.Inclination = Convert.ToInt32(NumericUpDown3.Value)
    Diagramm3.Update()
    Diagramm4.ChartAreas(0).Area3DStyle.Inclination = Convert.ToInt32(NumericUpDown3.Value)
    Diagramm4.Update()
  End Sub

  ''' <summary>
  ''' Area3DStyle.Perspective accepts 0 to 100; a value outside that range is skipped per chart by
  ''' On Error Resume Next.
  ''' </summary>
  Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
    On Error Resume Next

    Diagramm0.ChartAreas(0).Area3DStyle.Perspective = Convert.ToInt32(NumericUpDown2.Value)
    Diagramm0.Update()
    Diagramm1.ChartAreas(0).Area3DStyle.Perspective = Convert.ToInt32(NumericUpDown2.Value)
    Diagramm1.Update()
    Diagramm3.ChartAreas(0).Area3DStyle.Perspective = Convert.ToInt32(NumericUpDown2.Value)
    Diagramm3.Update()
    Diagramm4.ChartAreas(0).Area3DStyle.Perspective = Convert.ToInt32(NumericUpDown2.Value)
    Diagramm4.Update()


  End Sub

  ''' <summary>
  ''' Area3DStyle.Rotation accepts -180 to 180; the preset buttons use 25 for the front view and 165
  ''' for the rear view.
  ''' </summary>
  Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
    On Error Resume Next

    Diagramm0.ChartAreas(0).Area3DStyle.Rotation = Convert.ToInt32(NumericUpDown1.Value)
    Diagramm0.Update()
    Diagramm1.ChartAreas(0).Area3DStyle.Rotation = Convert.ToInt32(NumericUpDown1.Value)
    Diagramm1.Update()
    Diagramm3.ChartAreas(0).Area3DStyle.Rotation = Convert.ToInt32(NumericUpDown1.Value)
    Diagramm3.Update()
    Diagramm4.ChartAreas(0).Area3DStyle.Rotation = Convert.ToInt32(NumericUpDown1.Value)
    Diagramm4.Update()
  End Sub

  ''' <summary>
  ''' Setting rotation to 25 raises NumericUpDown1_ValueChanged when the value differs, so all
  ''' charts are turned before the rebuild for the current type runs.
  ''' </summary>
  Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
    NumericUpDown1.Value = 25

    If RadioB_Line.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Line
    ElseIf RadioB_Spline.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Spline
    ElseIf RadioB_Balken.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Säulen.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Torten.Checked Then
      DiagrammNeuAufbauen("", 0, 3)
    ElseIf RadioB_Doughnut.Checked Then
    ElseIf RadioB_StackedBar.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_Stackedcolum.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedBar100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedColumn100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    End If

  End Sub

  ''' <summary>
  ''' 165 degrees turns the charts to show them from behind. As with Button9, the rotation reaches
  ''' the charts through NumericUpDown1_ValueChanged before the rebuild.
  ''' </summary>
  Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
    NumericUpDown1.Value = 165

    If RadioB_Line.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Line
    ElseIf RadioB_Spline.Checked Then
      DiagrammNeuAufbauen("", 0, 0)  ' Spline
    ElseIf RadioB_Balken.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Säulen.Checked Then
      DiagrammNeuAufbauen("", 0, 1)
    ElseIf RadioB_Torten.Checked Then
      DiagrammNeuAufbauen("", 0, 3)
    ElseIf RadioB_Doughnut.Checked Then
    ElseIf RadioB_StackedBar.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_Stackedcolum.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedBar100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    ElseIf RadioB_StackedColumn100.Checked Then
      DiagrammNeuAufbauen("", 0, 4)
    End If

  End Sub

  ''' <summary>
  ''' Applies the widths again on every paint of the form, so a change to AbschlagLinien or
  ''' Linienbreite made elsewhere shows at the next repaint without a rebuild.
  ''' </summary>
  Private Sub DiagrammAnsichten_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
    Diagramm0.Series(0).BorderWidth = AbschlagLinien
    Diagramm0.Series(1).BorderWidth = Linienbreite
    Diagramm0.Series(2).BorderWidth = Linienbreite
    Diagramm0.Series(3).BorderWidth = Linienbreite
    Diagramm0.Series(4).BorderWidth = Linienbreite

  End Sub

  ''' <summary>
  ''' ToolTipTitle belongs to the whole ToolTip1 component, not to a single control, so each hover
  ''' handler sets the title again before registering its text.
  ''' </summary>
  Private Sub RadioB_Line_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Line.MouseHover

    ToolTip1.ToolTipTitle = "Liniendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Line, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")

  End Sub

  Private Sub RadioB_Spline_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Spline.MouseHover
    ToolTip1.ToolTipTitle = "Kurvendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Spline, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")

  End Sub


  Private Sub RadioB_Balken_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Balken.MouseHover
    ToolTip1.ToolTipTitle = "Balkendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Balken, "Zur Darstellung der" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")
  End Sub

  Private Sub RadioB_Säulen_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Säulen.MouseHover
    ToolTip1.ToolTipTitle = "Säulendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Säulen, "Zur Darstellung der" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")
  End Sub


  ''' <summary>
  ''' The year is read from Form1.BJahr at hover time, so the tooltip follows the current entry
  ''' there.
  ''' </summary>
  Private Sub RadioB_Torten_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Torten.MouseHover
    ToolTip1.ToolTipTitle = "Tortendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Torten, "Verbrauchsanteile der einzelnen Verbraucher im Jahr " &
                        Form1.BJahr.Text)
  End Sub

  Private Sub RadioB_Doughnut_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Doughnut.MouseHover
    ToolTip1.ToolTipTitle = "Frei"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Doughnut, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")

  End Sub

  Private Sub RadioB_StackedBar_MouseHover(sender As Object, e As EventArgs) Handles RadioB_StackedBar.MouseHover
    ToolTip1.ToolTipTitle = "% Balkendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_StackedBar, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")


  End Sub

  Private Sub RadioB_Stackedcolum_MouseHover(sender As Object, e As EventArgs) Handles RadioB_Stackedcolum.MouseHover
    ToolTip1.ToolTipTitle = "% Säulendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_Stackedcolum, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")
  End Sub

  Private Sub RadioB_StackedBar100_MouseHover(sender As Object, e As EventArgs) Handles RadioB_StackedBar100.MouseHover
    ToolTip1.ToolTipTitle = "100% Balkendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_StackedBar100, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")
  End Sub

  Private Sub RadioB_StackedColumn100_MouseHover(sender As Object, e As EventArgs) Handles RadioB_StackedColumn100.MouseHover
    ToolTip1.ToolTipTitle = "100% Säulendiagramm"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(RadioB_StackedColumn100, "Zur Darstellung der" &
                        vbNewLine & "- Gesamt-Statistik" &
                        vbNewLine & "- 24 Stunden Statistik" &
                        vbNewLine & "- Tages-Statistik")

  End Sub


  Private Sub RadioB_Säulen_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Säulen.CheckedChanged

  End Sub

  Private Sub RadioB_Balken_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Balken.CheckedChanged

  End Sub

  Private Sub RadioB_Stackedcolum_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Stackedcolum.CheckedChanged

  End Sub

  Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged


  End Sub

  Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
  End Sub

  Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

  End Sub

  Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged


  End Sub

  Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged

  End Sub

  Private Sub RadioB_Line_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Line.CheckedChanged

  End Sub

  Private Sub RadioB_Spline_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Spline.CheckedChanged
  End Sub

  Private Sub RadioB_Torten_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Torten.CheckedChanged


  End Sub

  Private Sub RadioB_StackedBar_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_StackedBar.CheckedChanged


  End Sub

  Private Sub RadioB_StackedBar100_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_StackedBar100.CheckedChanged


  End Sub

  Private Sub RadioB_Doughnut_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_Doughnut.CheckedChanged


  End Sub

  Private Sub RadioB_3D_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_3D.CheckedChanged

  End Sub

  Private Sub RadioB_2D_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB_2D.CheckedChanged

  End Sub

  ''' <summary>
  ''' Button9 and Button4 share the same title; only their text differs.
  ''' </summary>
  Private Sub Button9_MouseHover(sender As Object, e As EventArgs) Handles Button9.MouseHover
    ToolTip1.ToolTipTitle = "3D Ansicht"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(Button9, "Vorderansicht")
  End Sub

  Private Sub Button4_MouseHover(sender As Object, e As EventArgs) Handles Button4.MouseHover
    ToolTip1.ToolTipTitle = "3D Ansicht"
    ToolTip1.IsBalloon = True
    ToolTip1.SetToolTip(Button4, "Hinteransicht")
  End Sub

  Private Sub Chart1_Click(sender As Object, e As EventArgs)

  End Sub
End Class

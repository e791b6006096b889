<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiagrammAnsichten
  Inherits System.Windows.Forms.Form

  'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

  'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
  'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
  'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
    Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
    Dim Series41 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series42 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series45 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim DataPoint41 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint42 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint43 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint44 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint45 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim Title14 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiagrammAnsichten))
    Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
    Dim Legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
    Dim Series46 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series47 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series48 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series49 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series50 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim DataPoint46 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint47 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint48 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint49 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint50 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim Title15 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim Title16 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim ChartArea15 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
    Dim Legend15 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
    Dim Series51 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series52 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series53 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series54 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series55 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim DataPoint51 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint52 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint53 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint54 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint55 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim Series56 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series57 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series58 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series59 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series60 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series61 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series62 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series63 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series64 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series65 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series66 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Title17 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim Title18 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim ChartArea16 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
    Dim Legend16 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
    Dim Series67 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series68 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series69 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series70 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim Series71 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
    Dim DataPoint56 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint57 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint58 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint59 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim DataPoint60 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
    Dim Title19 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Dim Title20 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
    Me.Diagramm0 = New System.Windows.Forms.DataVisualization.Charting.Chart()
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
    Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
    Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Bediencontainer = New System.Windows.Forms.Panel()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.Button9 = New System.Windows.Forms.Button()
    Me.RadioB_3D = New System.Windows.Forms.RadioButton()
    Me.RadioB_2D = New System.Windows.Forms.RadioButton()
    Me.Gro_3DRotation = New System.Windows.Forms.GroupBox()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
    Me.GroAnsichten = New System.Windows.Forms.GroupBox()
    Me.CheckBox5 = New System.Windows.Forms.CheckBox()
    Me.CheckBox4 = New System.Windows.Forms.CheckBox()
    Me.CheckBox3 = New System.Windows.Forms.CheckBox()
    Me.CheckBox2 = New System.Windows.Forms.CheckBox()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.Gro_Diagrammtyp = New System.Windows.Forms.GroupBox()
    Me.RadioB_StackedColumn100 = New System.Windows.Forms.RadioButton()
    Me.RadioB_StackedBar100 = New System.Windows.Forms.RadioButton()
    Me.RadioB_Stackedcolum = New System.Windows.Forms.RadioButton()
    Me.RadioB_StackedBar = New System.Windows.Forms.RadioButton()
    Me.RadioB_Doughnut = New System.Windows.Forms.RadioButton()
    Me.RadioB_Torten = New System.Windows.Forms.RadioButton()
    Me.RadioB_Line = New System.Windows.Forms.RadioButton()
    Me.RadioB_Spline = New System.Windows.Forms.RadioButton()
    Me.RadioB_Balken = New System.Windows.Forms.RadioButton()
    Me.RadioB_Säulen = New System.Windows.Forms.RadioButton()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Diagramm1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
    Me.Diagramm3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
    Me.Diagramm4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    CType(Me.Diagramm0, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.StatusStrip1.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.Bediencontainer.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.Gro_3DRotation.SuspendLayout()
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroAnsichten.SuspendLayout()
    Me.Gro_Diagrammtyp.SuspendLayout()
    CType(Me.Diagramm1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Diagramm3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Diagramm4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Diagramm0
    '
    Me.Diagramm0.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.Diagramm0.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
    Me.Diagramm0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Diagramm0.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    Me.Diagramm0.BackImageTransparentColor = System.Drawing.Color.Transparent
    Me.Diagramm0.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    Me.Diagramm0.BorderlineColor = System.Drawing.Color.Aquamarine
    ChartArea13.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea13.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Days
    ChartArea13.AxisX.LineColor = System.Drawing.Color.Gray
    ChartArea13.AxisX.LineWidth = 2
    ChartArea13.AxisX.Title = "Tage"
    ChartArea13.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea13.AxisX.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea13.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea13.AxisY.Title = "Watt"
    ChartArea13.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea13.AxisY.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea13.BackColor = System.Drawing.Color.Transparent
    ChartArea13.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    ChartArea13.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    ChartArea13.BorderColor = System.Drawing.Color.ForestGreen
    ChartArea13.Name = "ChartArea1"
    Me.Diagramm0.ChartAreas.Add(ChartArea13)
    Legend13.Name = "Legend1"
    Me.Diagramm0.Legends.Add(Legend13)
    Me.Diagramm0.Location = New System.Drawing.Point(0, 0)
    Me.Diagramm0.Name = "Diagramm0"
    Series41.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
    Series41.BorderWidth = 2
    Series41.ChartArea = "ChartArea1"
    Series41.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series41.Color = System.Drawing.Color.Red
    Series41.EmptyPointStyle.IsVisibleInLegend = False
    Series41.Legend = "Legend1"
    Series41.Name = "Abschlag"
    Series42.BorderWidth = 2
    Series42.ChartArea = "ChartArea1"
    Series42.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series42.Legend = "Legend1"
    Series42.Name = "L1L2L3"
    Series43.BorderWidth = 2
    Series43.ChartArea = "ChartArea1"
    Series43.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series43.Color = System.Drawing.Color.Brown
    Series43.Legend = "Legend1"
    Series43.Name = "L1"
    Series44.BorderWidth = 2
    Series44.ChartArea = "ChartArea1"
    Series44.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series44.Color = System.Drawing.Color.Gray
    Series44.Legend = "Legend1"
    Series44.Name = "L2"
    Series45.BorderWidth = 2
    Series45.ChartArea = "ChartArea1"
    Series45.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series45.Color = System.Drawing.Color.Black
    Series45.Legend = "Legend1"
    Series45.Name = "L3"
    Series45.Points.Add(DataPoint41)
    Series45.Points.Add(DataPoint42)
    Series45.Points.Add(DataPoint43)
    Series45.Points.Add(DataPoint44)
    Series45.Points.Add(DataPoint45)
    Me.Diagramm0.Series.Add(Series41)
    Me.Diagramm0.Series.Add(Series42)
    Me.Diagramm0.Series.Add(Series43)
    Me.Diagramm0.Series.Add(Series44)
    Me.Diagramm0.Series.Add(Series45)
    Me.Diagramm0.Size = New System.Drawing.Size(300, 200)
    Me.Diagramm0.TabIndex = 0
    Me.Diagramm0.Text = "Chart1"
    Title13.BackColor = System.Drawing.Color.SeaGreen
    Title13.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
    Title13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
    Title13.ForeColor = System.Drawing.Color.ForestGreen
    Title13.Name = "Title1"
    Title14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Title14.ForeColor = System.Drawing.Color.ForestGreen
    Title14.Name = "Title2"
    Me.Diagramm0.Titles.Add(Title13)
    Me.Diagramm0.Titles.Add(Title14)
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 739)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(1264, 22)
    Me.StatusStrip1.TabIndex = 1
    Me.StatusStrip1.Text = "StatusStrip1"
    '
    'ToolStripStatusLabel1
    '
    Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
    Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(76, 17)
    Me.ToolStripStatusLabel1.Text = "Datensätze :  "
    '
    'ToolStripStatusLabel2
    '
    Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
    Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(31, 17)
    Me.ToolStripStatusLabel2.Text = "0000"
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.ForestGreen
    Me.Panel1.Controls.Add(Me.Bediencontainer)
    Me.Panel1.Controls.Add(Me.Button3)
    Me.Panel1.Controls.Add(Me.Button1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(0, 626)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1264, 113)
    Me.Panel1.TabIndex = 2
    '
    'Bediencontainer
    '
    Me.Bediencontainer.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.Bediencontainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Bediencontainer.Controls.Add(Me.GroupBox1)
    Me.Bediencontainer.Controls.Add(Me.Gro_3DRotation)
    Me.Bediencontainer.Controls.Add(Me.GroAnsichten)
    Me.Bediencontainer.Controls.Add(Me.Gro_Diagrammtyp)
    Me.Bediencontainer.Location = New System.Drawing.Point(362, 6)
    Me.Bediencontainer.Name = "Bediencontainer"
    Me.Bediencontainer.Size = New System.Drawing.Size(542, 100)
    Me.Bediencontainer.TabIndex = 54
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.Button4)
    Me.GroupBox1.Controls.Add(Me.Button9)
    Me.GroupBox1.Controls.Add(Me.RadioB_3D)
    Me.GroupBox1.Controls.Add(Me.RadioB_2D)
    Me.GroupBox1.Location = New System.Drawing.Point(343, 1)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(46, 93)
    Me.GroupBox1.TabIndex = 57
    Me.GroupBox1.TabStop = False
    '
    'Button4
    '
    Me.Button4.BackColor = System.Drawing.Color.Lime
    Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.PaleGreen
    Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button4.ForeColor = System.Drawing.Color.Black
    Me.Button4.Location = New System.Drawing.Point(25, 38)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(19, 20)
    Me.Button4.TabIndex = 3
    Me.Button4.Text = "H"
    Me.Button4.UseVisualStyleBackColor = False
    '
    'Button9
    '
    Me.Button9.BackColor = System.Drawing.Color.Lime
    Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.PaleGreen
    Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button9.ForeColor = System.Drawing.Color.Black
    Me.Button9.Location = New System.Drawing.Point(3, 38)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(19, 20)
    Me.Button9.TabIndex = 2
    Me.Button9.Text = "V"
    Me.Button9.UseVisualStyleBackColor = False
    '
    'RadioB_3D
    '
    Me.RadioB_3D.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_3D.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_3D.FlatAppearance.BorderSize = 2
    Me.RadioB_3D.FlatAppearance.CheckedBackColor = System.Drawing.Color.PaleGreen
    Me.RadioB_3D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_3D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_3D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_3D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_3D.ForeColor = System.Drawing.Color.Black
    Me.RadioB_3D.Location = New System.Drawing.Point(3, 8)
    Me.RadioB_3D.Name = "RadioB_3D"
    Me.RadioB_3D.Size = New System.Drawing.Size(40, 30)
    Me.RadioB_3D.TabIndex = 0
    Me.RadioB_3D.Text = "3D"
    Me.RadioB_3D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_3D.UseVisualStyleBackColor = True
    '
    'RadioB_2D
    '
    Me.RadioB_2D.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_2D.Checked = True
    Me.RadioB_2D.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_2D.FlatAppearance.BorderSize = 2
    Me.RadioB_2D.FlatAppearance.CheckedBackColor = System.Drawing.Color.PaleGreen
    Me.RadioB_2D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_2D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_2D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_2D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_2D.ForeColor = System.Drawing.Color.Black
    Me.RadioB_2D.Location = New System.Drawing.Point(3, 59)
    Me.RadioB_2D.Name = "RadioB_2D"
    Me.RadioB_2D.Size = New System.Drawing.Size(40, 30)
    Me.RadioB_2D.TabIndex = 1
    Me.RadioB_2D.TabStop = True
    Me.RadioB_2D.Text = "2D"
    Me.RadioB_2D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_2D.UseVisualStyleBackColor = True
    '
    'Gro_3DRotation
    '
    Me.Gro_3DRotation.Controls.Add(Me.Label19)
    Me.Gro_3DRotation.Controls.Add(Me.NumericUpDown3)
    Me.Gro_3DRotation.Controls.Add(Me.Button2)
    Me.Gro_3DRotation.Controls.Add(Me.Label18)
    Me.Gro_3DRotation.Controls.Add(Me.NumericUpDown2)
    Me.Gro_3DRotation.Controls.Add(Me.Label9)
    Me.Gro_3DRotation.Controls.Add(Me.NumericUpDown1)
    Me.Gro_3DRotation.Enabled = False
    Me.Gro_3DRotation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Gro_3DRotation.Location = New System.Drawing.Point(390, 1)
    Me.Gro_3DRotation.Name = "Gro_3DRotation"
    Me.Gro_3DRotation.Size = New System.Drawing.Size(142, 93)
    Me.Gro_3DRotation.TabIndex = 54
    Me.Gro_3DRotation.TabStop = False
    '
    'Label19
    '
    Me.Label19.ForeColor = System.Drawing.Color.Black
    Me.Label19.Location = New System.Drawing.Point(76, 9)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(53, 18)
    Me.Label19.TabIndex = 37
    Me.Label19.Text = "Neigung"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'NumericUpDown3
    '
    Me.NumericUpDown3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NumericUpDown3.Location = New System.Drawing.Point(82, 27)
    Me.NumericUpDown3.Maximum = New Decimal(New Integer() {75, 0, 0, 0})
    Me.NumericUpDown3.Name = "NumericUpDown3"
    Me.NumericUpDown3.Size = New System.Drawing.Size(42, 20)
    Me.NumericUpDown3.TabIndex = 36
    Me.NumericUpDown3.Value = New Decimal(New Integer() {10, 0, 0, 0})
    '
    'Button2
    '
    Me.Button2.BackColor = System.Drawing.Color.LimeGreen
    Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Button2.FlatAppearance.BorderSize = 2
    Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
    Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button2.ForeColor = System.Drawing.Color.Black
    Me.Button2.Location = New System.Drawing.Point(76, 57)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(56, 29)
    Me.Button2.TabIndex = 35
    Me.Button2.Text = "Reset"
    Me.Button2.UseVisualStyleBackColor = False
    '
    'Label18
    '
    Me.Label18.ForeColor = System.Drawing.Color.Black
    Me.Label18.Location = New System.Drawing.Point(5, 48)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(67, 18)
    Me.Label18.TabIndex = 34
    Me.Label18.Text = "Perspektive"
    Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'NumericUpDown2
    '
    Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NumericUpDown2.Location = New System.Drawing.Point(12, 66)
    Me.NumericUpDown2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
    Me.NumericUpDown2.Name = "NumericUpDown2"
    Me.NumericUpDown2.Size = New System.Drawing.Size(42, 20)
    Me.NumericUpDown2.TabIndex = 33
    Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
    '
    'Label9
    '
    Me.Label9.ForeColor = System.Drawing.Color.Black
    Me.Label9.Location = New System.Drawing.Point(6, 8)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(53, 18)
    Me.Label9.TabIndex = 32
    Me.Label9.Text = "Rotation"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'NumericUpDown1
    '
    Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NumericUpDown1.Location = New System.Drawing.Point(12, 26)
    Me.NumericUpDown1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
    Me.NumericUpDown1.Name = "NumericUpDown1"
    Me.NumericUpDown1.Size = New System.Drawing.Size(42, 20)
    Me.NumericUpDown1.TabIndex = 31
    Me.NumericUpDown1.Value = New Decimal(New Integer() {165, 0, 0, 0})
    '
    'GroAnsichten
    '
    Me.GroAnsichten.Controls.Add(Me.CheckBox5)
    Me.GroAnsichten.Controls.Add(Me.CheckBox4)
    Me.GroAnsichten.Controls.Add(Me.CheckBox3)
    Me.GroAnsichten.Controls.Add(Me.CheckBox2)
    Me.GroAnsichten.Controls.Add(Me.CheckBox1)
    Me.GroAnsichten.Location = New System.Drawing.Point(6, 1)
    Me.GroAnsichten.Name = "GroAnsichten"
    Me.GroAnsichten.Size = New System.Drawing.Size(103, 93)
    Me.GroAnsichten.TabIndex = 56
    Me.GroAnsichten.TabStop = False
    '
    'CheckBox5
    '
    Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
    Me.CheckBox5.BackColor = System.Drawing.Color.ForestGreen
    Me.CheckBox5.Checked = True
    Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox5.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
    Me.CheckBox5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.CheckBox5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
    Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox5.ForeColor = System.Drawing.Color.Black
    Me.CheckBox5.Location = New System.Drawing.Point(6, 61)
    Me.CheckBox5.Name = "CheckBox5"
    Me.CheckBox5.Size = New System.Drawing.Size(89, 27)
    Me.CheckBox5.TabIndex = 4
    Me.CheckBox5.Text = "L1L2L3"
    Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CheckBox5.UseVisualStyleBackColor = False
    '
    'CheckBox4
    '
    Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
    Me.CheckBox4.AutoSize = True
    Me.CheckBox4.Checked = True
    Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox4.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
    Me.CheckBox4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.CheckBox4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
    Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox4.ForeColor = System.Drawing.Color.Black
    Me.CheckBox4.Location = New System.Drawing.Point(66, 37)
    Me.CheckBox4.Name = "CheckBox4"
    Me.CheckBox4.Size = New System.Drawing.Size(29, 23)
    Me.CheckBox4.TabIndex = 3
    Me.CheckBox4.Text = "L3"
    Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CheckBox4.UseVisualStyleBackColor = True
    '
    'CheckBox3
    '
    Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
    Me.CheckBox3.AutoSize = True
    Me.CheckBox3.Checked = True
    Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox3.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
    Me.CheckBox3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.CheckBox3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
    Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox3.ForeColor = System.Drawing.Color.Black
    Me.CheckBox3.Location = New System.Drawing.Point(36, 37)
    Me.CheckBox3.Name = "CheckBox3"
    Me.CheckBox3.Size = New System.Drawing.Size(29, 23)
    Me.CheckBox3.TabIndex = 2
    Me.CheckBox3.Text = "L2"
    Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CheckBox3.UseVisualStyleBackColor = True
    '
    'CheckBox2
    '
    Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
    Me.CheckBox2.AutoSize = True
    Me.CheckBox2.Checked = True
    Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox2.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
    Me.CheckBox2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.CheckBox2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
    Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox2.ForeColor = System.Drawing.Color.Black
    Me.CheckBox2.Location = New System.Drawing.Point(6, 37)
    Me.CheckBox2.Name = "CheckBox2"
    Me.CheckBox2.Size = New System.Drawing.Size(29, 23)
    Me.CheckBox2.TabIndex = 1
    Me.CheckBox2.Text = "L1"
    Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CheckBox2.UseVisualStyleBackColor = True
    '
    'CheckBox1
    '
    Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
    Me.CheckBox1.BackColor = System.Drawing.Color.ForestGreen
    Me.CheckBox1.Checked = True
    Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox1.FlatAppearance.CheckedBackColor = System.Drawing.Color.LightGreen
    Me.CheckBox1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
    Me.CheckBox1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumTurquoise
    Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox1.ForeColor = System.Drawing.Color.Black
    Me.CheckBox1.Location = New System.Drawing.Point(6, 9)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(89, 27)
    Me.CheckBox1.TabIndex = 0
    Me.CheckBox1.Text = "Abschlag"
    Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CheckBox1.UseVisualStyleBackColor = False
    '
    'Gro_Diagrammtyp
    '
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_StackedColumn100)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_StackedBar100)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Stackedcolum)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_StackedBar)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Doughnut)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Torten)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Line)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Spline)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Balken)
    Me.Gro_Diagrammtyp.Controls.Add(Me.RadioB_Säulen)
    Me.Gro_Diagrammtyp.Location = New System.Drawing.Point(117, 1)
    Me.Gro_Diagrammtyp.Name = "Gro_Diagrammtyp"
    Me.Gro_Diagrammtyp.Size = New System.Drawing.Size(218, 93)
    Me.Gro_Diagrammtyp.TabIndex = 55
    Me.Gro_Diagrammtyp.TabStop = False
    '
    'RadioB_StackedColumn100
    '
    Me.RadioB_StackedColumn100.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_StackedColumn100.BackgroundImage = My.Resources.Resources.Chart_211
    Me.RadioB_StackedColumn100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_StackedColumn100.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedColumn100.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_StackedColumn100.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_StackedColumn100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_StackedColumn100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_StackedColumn100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_StackedColumn100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_StackedColumn100.Location = New System.Drawing.Point(176, 50)
    Me.RadioB_StackedColumn100.Name = "RadioB_StackedColumn100"
    Me.RadioB_StackedColumn100.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_StackedColumn100.TabIndex = 10
    Me.RadioB_StackedColumn100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedColumn100.UseVisualStyleBackColor = True
    '
    'RadioB_StackedBar100
    '
    Me.RadioB_StackedBar100.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_StackedBar100.BackgroundImage = My.Resources.Resources.Chart_201
    Me.RadioB_StackedBar100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_StackedBar100.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedBar100.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_StackedBar100.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_StackedBar100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_StackedBar100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_StackedBar100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_StackedBar100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_StackedBar100.Location = New System.Drawing.Point(176, 8)
    Me.RadioB_StackedBar100.Name = "RadioB_StackedBar100"
    Me.RadioB_StackedBar100.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_StackedBar100.TabIndex = 9
    Me.RadioB_StackedBar100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedBar100.UseVisualStyleBackColor = True
    '
    'RadioB_Stackedcolum
    '
    Me.RadioB_Stackedcolum.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Stackedcolum.BackgroundImage = My.Resources.Resources.Chart_181
    Me.RadioB_Stackedcolum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Stackedcolum.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Stackedcolum.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Stackedcolum.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Stackedcolum.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Stackedcolum.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Stackedcolum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Stackedcolum.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Stackedcolum.Location = New System.Drawing.Point(135, 50)
    Me.RadioB_Stackedcolum.Name = "RadioB_Stackedcolum"
    Me.RadioB_Stackedcolum.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Stackedcolum.TabIndex = 8
    Me.RadioB_Stackedcolum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Stackedcolum.UseVisualStyleBackColor = True
    '
    'RadioB_StackedBar
    '
    Me.RadioB_StackedBar.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_StackedBar.BackgroundImage = My.Resources.Resources.Chart_191
    Me.RadioB_StackedBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_StackedBar.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedBar.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_StackedBar.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_StackedBar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_StackedBar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_StackedBar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_StackedBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_StackedBar.Location = New System.Drawing.Point(135, 8)
    Me.RadioB_StackedBar.Name = "RadioB_StackedBar"
    Me.RadioB_StackedBar.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_StackedBar.TabIndex = 7
    Me.RadioB_StackedBar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_StackedBar.UseVisualStyleBackColor = True
    '
    'RadioB_Doughnut
    '
    Me.RadioB_Doughnut.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Doughnut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    Me.RadioB_Doughnut.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Doughnut.Enabled = False
    Me.RadioB_Doughnut.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Doughnut.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Doughnut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Doughnut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Doughnut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Doughnut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Doughnut.Location = New System.Drawing.Point(90, 50)
    Me.RadioB_Doughnut.Name = "RadioB_Doughnut"
    Me.RadioB_Doughnut.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Doughnut.TabIndex = 6
    Me.RadioB_Doughnut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Doughnut.UseVisualStyleBackColor = True
    '
    'RadioB_Torten
    '
    Me.RadioB_Torten.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Torten.BackgroundImage = My.Resources.Resources.Chart_151
    Me.RadioB_Torten.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Torten.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Torten.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Torten.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Torten.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Torten.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Torten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Torten.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Torten.Location = New System.Drawing.Point(90, 8)
    Me.RadioB_Torten.Name = "RadioB_Torten"
    Me.RadioB_Torten.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Torten.TabIndex = 5
    Me.RadioB_Torten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Torten.UseVisualStyleBackColor = True
    '
    'RadioB_Line
    '
    Me.RadioB_Line.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Line.BackgroundImage = CType(resources.GetObject("RadioB_Line.BackgroundImage"), System.Drawing.Image)
    Me.RadioB_Line.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Line.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Line.Checked = True
    Me.RadioB_Line.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Line.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Line.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Line.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Line.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Line.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Line.Location = New System.Drawing.Point(2, 8)
    Me.RadioB_Line.Name = "RadioB_Line"
    Me.RadioB_Line.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Line.TabIndex = 4
    Me.RadioB_Line.TabStop = True
    Me.RadioB_Line.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Line.UseVisualStyleBackColor = True
    '
    'RadioB_Spline
    '
    Me.RadioB_Spline.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Spline.BackgroundImage = My.Resources.Resources.Chart_1211
    Me.RadioB_Spline.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Spline.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Spline.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Spline.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Spline.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Spline.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Spline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Spline.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Spline.Location = New System.Drawing.Point(2, 50)
    Me.RadioB_Spline.Name = "RadioB_Spline"
    Me.RadioB_Spline.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Spline.TabIndex = 3
    Me.RadioB_Spline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Spline.UseVisualStyleBackColor = True
    '
    'RadioB_Balken
    '
    Me.RadioB_Balken.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Balken.BackgroundImage = My.Resources.Resources.Chart_161
    Me.RadioB_Balken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Balken.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Balken.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Balken.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Balken.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Balken.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Balken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Balken.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Balken.Location = New System.Drawing.Point(44, 8)
    Me.RadioB_Balken.Name = "RadioB_Balken"
    Me.RadioB_Balken.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Balken.TabIndex = 2
    Me.RadioB_Balken.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Balken.UseVisualStyleBackColor = True
    '
    'RadioB_Säulen
    '
    Me.RadioB_Säulen.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadioB_Säulen.BackColor = System.Drawing.Color.Transparent
    Me.RadioB_Säulen.BackgroundImage = My.Resources.Resources.Chart_131
    Me.RadioB_Säulen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.RadioB_Säulen.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Säulen.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.RadioB_Säulen.FlatAppearance.CheckedBackColor = System.Drawing.Color.OrangeRed
    Me.RadioB_Säulen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
    Me.RadioB_Säulen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
    Me.RadioB_Säulen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadioB_Säulen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioB_Säulen.Location = New System.Drawing.Point(44, 50)
    Me.RadioB_Säulen.Name = "RadioB_Säulen"
    Me.RadioB_Säulen.Size = New System.Drawing.Size(40, 40)
    Me.RadioB_Säulen.TabIndex = 1
    Me.RadioB_Säulen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadioB_Säulen.UseVisualStyleBackColor = False
    '
    'Button3
    '
    Me.Button3.BackColor = System.Drawing.Color.LightGreen
    Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Lime
    Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button3.Location = New System.Drawing.Point(12, 10)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(80, 29)
    Me.Button3.TabIndex = 4
    Me.Button3.Text = "Alle Tage"
    Me.Button3.UseVisualStyleBackColor = False
    Me.Button3.Visible = False
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.Color.LimeGreen
    Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Chartreuse
    Me.Button1.FlatAppearance.BorderSize = 2
    Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Location = New System.Drawing.Point(1092, 32)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(92, 58)
    Me.Button1.TabIndex = 2
    Me.Button1.Text = "Schließen"
    Me.Button1.UseVisualStyleBackColor = False
    '
    'Diagramm1
    '
    Me.Diagramm1.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.Diagramm1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
    Me.Diagramm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Diagramm1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    Me.Diagramm1.BackImageTransparentColor = System.Drawing.Color.Transparent
    Me.Diagramm1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    Me.Diagramm1.BorderlineColor = System.Drawing.Color.Aquamarine
    ChartArea14.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea14.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Days
    ChartArea14.AxisX.LineColor = System.Drawing.Color.Gray
    ChartArea14.AxisX.LineWidth = 2
    ChartArea14.AxisX.Title = "Tage"
    ChartArea14.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea14.AxisX.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea14.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea14.AxisY.Title = "Watt"
    ChartArea14.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea14.AxisY.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea14.BackColor = System.Drawing.Color.Transparent
    ChartArea14.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    ChartArea14.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    ChartArea14.BorderColor = System.Drawing.Color.ForestGreen
    ChartArea14.Name = "ChartArea1"
    Me.Diagramm1.ChartAreas.Add(ChartArea14)
    Legend14.Name = "Legend1"
    Me.Diagramm1.Legends.Add(Legend14)
    Me.Diagramm1.Location = New System.Drawing.Point(315, 0)
    Me.Diagramm1.Name = "Diagramm1"
    Series46.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
    Series46.BorderWidth = 2
    Series46.ChartArea = "ChartArea1"
    Series46.Color = System.Drawing.Color.Red
    Series46.EmptyPointStyle.IsVisibleInLegend = False
    Series46.Legend = "Legend1"
    Series46.Name = "Abschlag"
    Series47.BorderWidth = 2
    Series47.ChartArea = "ChartArea1"
    Series47.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series47.Legend = "Legend1"
    Series47.Name = "L1L2L3"
    Series48.BorderWidth = 2
    Series48.ChartArea = "ChartArea1"
    Series48.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series48.Color = System.Drawing.Color.Brown
    Series48.Legend = "Legend1"
    Series48.Name = "L1"
    Series49.BorderWidth = 2
    Series49.ChartArea = "ChartArea1"
    Series49.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series49.Color = System.Drawing.Color.Gray
    Series49.Legend = "Legend1"
    Series49.Name = "L2"
    Series50.BorderWidth = 2
    Series50.ChartArea = "ChartArea1"
    Series50.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series50.Color = System.Drawing.Color.Black
    Series50.Legend = "Legend1"
    Series50.Name = "L3"
    Series50.Points.Add(DataPoint46)
    Series50.Points.Add(DataPoint47)
    Series50.Points.Add(DataPoint48)
    Series50.Points.Add(DataPoint49)
    Series50.Points.Add(DataPoint50)
    Me.Diagramm1.Series.Add(Series46)
    Me.Diagramm1.Series.Add(Series47)
    Me.Diagramm1.Series.Add(Series48)
    Me.Diagramm1.Series.Add(Series49)
    Me.Diagramm1.Series.Add(Series50)
    Me.Diagramm1.Size = New System.Drawing.Size(300, 200)
    Me.Diagramm1.TabIndex = 3
    Me.Diagramm1.Text = "Chart1"
    Title15.BackColor = System.Drawing.Color.SeaGreen
    Title15.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
    Title15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
    Title15.ForeColor = System.Drawing.Color.ForestGreen
    Title15.Name = "Title1"
    Title16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Title16.ForeColor = System.Drawing.Color.ForestGreen
    Title16.Name = "Title2"
    Me.Diagramm1.Titles.Add(Title15)
    Me.Diagramm1.Titles.Add(Title16)
    '
    'Diagramm3
    '
    Me.Diagramm3.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.Diagramm3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
    Me.Diagramm3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Diagramm3.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    Me.Diagramm3.BackImageTransparentColor = System.Drawing.Color.Transparent
    Me.Diagramm3.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    Me.Diagramm3.BorderlineColor = System.Drawing.Color.Aquamarine
    ChartArea15.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea15.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Days
    ChartArea15.AxisX.LineColor = System.Drawing.Color.Gray
    ChartArea15.AxisX.LineWidth = 2
    ChartArea15.AxisX.Title = "Verbraucher"
    ChartArea15.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea15.AxisX.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea15.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea15.AxisY.Title = "Watt"
    ChartArea15.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea15.AxisY.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea15.BackColor = System.Drawing.Color.Transparent
    ChartArea15.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    ChartArea15.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    ChartArea15.BorderColor = System.Drawing.Color.ForestGreen
    ChartArea15.Name = "ChartArea1"
    Me.Diagramm3.ChartAreas.Add(ChartArea15)
    Legend15.Name = "Legend1"
    Me.Diagramm3.Legends.Add(Legend15)
    Me.Diagramm3.Location = New System.Drawing.Point(0, 206)
    Me.Diagramm3.Name = "Diagramm3"
    Me.Diagramm3.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SeaGreen
    Series51.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
    Series51.BorderWidth = 2
    Series51.ChartArea = "ChartArea1"
    Series51.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series51.Color = System.Drawing.Color.Red
    Series51.CustomProperties = "PieLabelStyle=Disabled"
    Series51.EmptyPointStyle.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
    Series51.EmptyPointStyle.CustomProperties = "Exploded=True"
    Series51.EmptyPointStyle.IsVisibleInLegend = False
    Series51.Legend = "Legend1"
    Series51.Name = "Sensor1"
    Series51.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
    Series52.BorderWidth = 2
    Series52.ChartArea = "ChartArea1"
    Series52.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series52.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Series52.EmptyPointStyle.IsVisibleInLegend = False
    Series52.Legend = "Legend1"
    Series52.Name = "Sensor2"
    Series53.BorderWidth = 2
    Series53.ChartArea = "ChartArea1"
    Series53.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series53.Color = System.Drawing.Color.Brown
    Series53.EmptyPointStyle.IsVisibleInLegend = False
    Series53.Legend = "Legend1"
    Series53.Name = "Sensor3"
    Series54.BorderWidth = 2
    Series54.ChartArea = "ChartArea1"
    Series54.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series54.Color = System.Drawing.Color.Gray
    Series54.EmptyPointStyle.IsVisibleInLegend = False
    Series54.Legend = "Legend1"
    Series54.Name = "Sensor4"
    Series55.BorderWidth = 2
    Series55.ChartArea = "ChartArea1"
    Series55.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series55.Color = System.Drawing.Color.LightGray
    Series55.EmptyPointStyle.IsVisibleInLegend = False
    Series55.Legend = "Legend1"
    Series55.Name = "Sensor5"
    Series55.Points.Add(DataPoint51)
    Series55.Points.Add(DataPoint52)
    Series55.Points.Add(DataPoint53)
    Series55.Points.Add(DataPoint54)
    Series55.Points.Add(DataPoint55)
    Series56.ChartArea = "ChartArea1"
    Series56.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series56.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Series56.EmptyPointStyle.IsVisibleInLegend = False
    Series56.Legend = "Legend1"
    Series56.Name = "Sensor6"
    Series57.ChartArea = "ChartArea1"
    Series57.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series57.Color = System.Drawing.Color.Yellow
    Series57.EmptyPointStyle.IsVisibleInLegend = False
    Series57.Legend = "Legend1"
    Series57.Name = "Sensor7"
    Series58.ChartArea = "ChartArea1"
    Series58.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series58.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Series58.EmptyPointStyle.IsVisibleInLegend = False
    Series58.Legend = "Legend1"
    Series58.Name = "Sensor8"
    Series59.ChartArea = "ChartArea1"
    Series59.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series59.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Series59.EmptyPointStyle.IsVisibleInLegend = False
    Series59.Legend = "Legend1"
    Series59.Name = "Sensor9"
    Series60.ChartArea = "ChartArea1"
    Series60.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series60.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Series60.EmptyPointStyle.IsVisibleInLegend = False
    Series60.Legend = "Legend1"
    Series60.Name = "Sensor10"
    Series61.ChartArea = "ChartArea1"
    Series61.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series61.Color = System.Drawing.Color.Aqua
    Series61.EmptyPointStyle.IsVisibleInLegend = False
    Series61.Legend = "Legend1"
    Series61.Name = "Sensor11"
    Series62.ChartArea = "ChartArea1"
    Series62.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series62.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Series62.EmptyPointStyle.IsVisibleInLegend = False
    Series62.Legend = "Legend1"
    Series62.Name = "Sensor12"
    Series63.ChartArea = "ChartArea1"
    Series63.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series63.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Series63.EmptyPointStyle.IsVisibleInLegend = False
    Series63.Legend = "Legend1"
    Series63.Name = "Sensor13"
    Series64.ChartArea = "ChartArea1"
    Series64.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series64.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Series64.EmptyPointStyle.IsVisibleInLegend = False
    Series64.Legend = "Legend1"
    Series64.Name = "Sensor14"
    Series65.ChartArea = "ChartArea1"
    Series65.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series65.Color = System.Drawing.Color.Blue
    Series65.EmptyPointStyle.IsVisibleInLegend = False
    Series65.Legend = "Legend1"
    Series65.Name = "Sensor15"
    Series66.ChartArea = "ChartArea1"
    Series66.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
    Series66.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Series66.Legend = "Legend1"
    Series66.Name = "Sensor16"
    Series66.SmartLabelStyle.Enabled = False
    Me.Diagramm3.Series.Add(Series51)
    Me.Diagramm3.Series.Add(Series52)
    Me.Diagramm3.Series.Add(Series53)
    Me.Diagramm3.Series.Add(Series54)
    Me.Diagramm3.Series.Add(Series55)
    Me.Diagramm3.Series.Add(Series56)
    Me.Diagramm3.Series.Add(Series57)
    Me.Diagramm3.Series.Add(Series58)
    Me.Diagramm3.Series.Add(Series59)
    Me.Diagramm3.Series.Add(Series60)
    Me.Diagramm3.Series.Add(Series61)
    Me.Diagramm3.Series.Add(Series62)
    Me.Diagramm3.Series.Add(Series63)
    Me.Diagramm3.Series.Add(Series64)
    Me.Diagramm3.Series.Add(Series65)
    Me.Diagramm3.Series.Add(Series66)
    Me.Diagramm3.Size = New System.Drawing.Size(300, 200)
    Me.Diagramm3.TabIndex = 4
    Me.Diagramm3.Text = "Chart1"
    Title17.BackColor = System.Drawing.Color.SeaGreen
    Title17.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
    Title17.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
    Title17.ForeColor = System.Drawing.Color.ForestGreen
    Title17.Name = "Title1"
    Title18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
    Title18.ForeColor = System.Drawing.Color.ForestGreen
    Title18.Name = "Title2"
    Title18.ShadowColor = System.Drawing.Color.Gray
    Title18.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
    Title18.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Embed
    Me.Diagramm3.Titles.Add(Title17)
    Me.Diagramm3.Titles.Add(Title18)
    '
    'Diagramm4
    '
    Me.Diagramm4.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.Diagramm4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
    Me.Diagramm4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Diagramm4.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    Me.Diagramm4.BackImageTransparentColor = System.Drawing.Color.Transparent
    Me.Diagramm4.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    Me.Diagramm4.BorderlineColor = System.Drawing.Color.Aquamarine
    ChartArea16.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea16.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Days
    ChartArea16.AxisX.LineColor = System.Drawing.Color.Gray
    ChartArea16.AxisX.LineWidth = 2
    ChartArea16.AxisX.Title = "Tage"
    ChartArea16.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea16.AxisX.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea16.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
    ChartArea16.AxisY.Title = "Watt"
    ChartArea16.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
    ChartArea16.AxisY.TitleForeColor = System.Drawing.Color.OliveDrab
    ChartArea16.BackColor = System.Drawing.Color.Transparent
    ChartArea16.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
    ChartArea16.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.Scaled
    ChartArea16.BorderColor = System.Drawing.Color.ForestGreen
    ChartArea16.Name = "ChartArea1"
    Me.Diagramm4.ChartAreas.Add(ChartArea16)
    Legend16.Name = "Legend1"
    Me.Diagramm4.Legends.Add(Legend16)
    Me.Diagramm4.Location = New System.Drawing.Point(315, 206)
    Me.Diagramm4.Name = "Diagramm4"
    Series67.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
    Series67.BorderWidth = 2
    Series67.ChartArea = "ChartArea1"
    Series67.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StackedColumn
    Series67.Color = System.Drawing.Color.Red
    Series67.EmptyPointStyle.IsVisibleInLegend = False
    Series67.Legend = "Legend1"
    Series67.Name = "Abschlag"
    Series68.BorderWidth = 2
    Series68.ChartArea = "ChartArea1"
    Series68.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series68.Legend = "Legend1"
    Series68.Name = "L1L2L3"
    Series69.BorderWidth = 2
    Series69.ChartArea = "ChartArea1"
    Series69.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series69.Color = System.Drawing.Color.Brown
    Series69.Legend = "Legend1"
    Series69.Name = "L1"
    Series70.BorderWidth = 2
    Series70.ChartArea = "ChartArea1"
    Series70.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series70.Color = System.Drawing.Color.Gray
    Series70.Legend = "Legend1"
    Series70.Name = "L2"
    Series71.BorderWidth = 2
    Series71.ChartArea = "ChartArea1"
    Series71.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
    Series71.Color = System.Drawing.Color.Black
    Series71.Legend = "Legend1"
    Series71.Name = "L3"
    Series71.Points.Add(DataPoint56)
    Series71.Points.Add(DataPoint57)
    Series71.Points.Add(DataPoint58)
    Series71.Points.Add(DataPoint59)
    Series71.Points.Add(DataPoint60)
    Me.Diagramm4.Series.Add(Series67)
    Me.Diagramm4.Series.Add(Series68)
    Me.Diagramm4.Series.Add(Series69)
    Me.Diagramm4.Series.Add(Series70)
    Me.Diagramm4.Series.Add(Series71)
    Me.Diagramm4.Size = New System.Drawing.Size(300, 200)
    Me.Diagramm4.TabIndex = 5
    Me.Diagramm4.Text = "Chart1"
    Title19.BackColor = System.Drawing.Color.SeaGreen
    Title19.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
    Title19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
    Title19.ForeColor = System.Drawing.Color.ForestGreen
    Title19.Name = "Title1"
    Title20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Title20.ForeColor = System.Drawing.Color.ForestGreen
    Title20.Name = "Title2"
    Me.Diagramm4.Titles.Add(Title19)
    Me.Diagramm4.Titles.Add(Title20)
    '
    'DiagrammAnsichten
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.DarkSeaGreen
    Me.ClientSize = New System.Drawing.Size(1264, 761)
    Me.Controls.Add(Me.Diagramm4)
    Me.Controls.Add(Me.Diagramm3)
    Me.Controls.Add(Me.Diagramm1)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.Diagramm0)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.MinimumSize = New System.Drawing.Size(1280, 800)
    Me.Name = "DiagrammAnsichten"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Diagramme"
    CType(Me.Diagramm0, System.ComponentModel.ISupportInitialize).EndInit()
    Me.StatusStrip1.ResumeLayout(False)
    Me.StatusStrip1.PerformLayout()
    Me.Panel1.ResumeLayout(False)
    Me.Bediencontainer.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.Gro_3DRotation.ResumeLayout(False)
    CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroAnsichten.ResumeLayout(False)
    Me.GroAnsichten.PerformLayout()
    Me.Gro_Diagrammtyp.ResumeLayout(False)
    CType(Me.Diagramm1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Diagramm3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Diagramm4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents Diagramm0 As DataVisualization.Charting.Chart
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Bediencontainer As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button9 As Button
    Friend WithEvents RadioB_3D As RadioButton
    Friend WithEvents RadioB_2D As RadioButton
    Friend WithEvents Gro_3DRotation As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Button2 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents GroAnsichten As GroupBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Gro_Diagrammtyp As GroupBox
    Friend WithEvents RadioB_StackedColumn100 As RadioButton
    Friend WithEvents RadioB_StackedBar100 As RadioButton
    Friend WithEvents RadioB_Stackedcolum As RadioButton
    Friend WithEvents RadioB_StackedBar As RadioButton
    Friend WithEvents RadioB_Doughnut As RadioButton
    Friend WithEvents RadioB_Torten As RadioButton
    Friend WithEvents RadioB_Line As RadioButton
    Friend WithEvents RadioB_Spline As RadioButton
    Friend WithEvents RadioB_Balken As RadioButton
    Friend WithEvents RadioB_Säulen As RadioButton
    Friend WithEvents Button4 As Button
    Friend WithEvents Diagramm1 As DataVisualization.Charting.Chart
    Friend WithEvents Diagramm3 As DataVisualization.Charting.Chart
    Friend WithEvents Diagramm4 As DataVisualization.Charting.Chart
  Friend WithEvents ToolTip1 As ToolTip
End Class

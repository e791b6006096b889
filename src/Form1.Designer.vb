<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Pan_DatenLaden = New System.Windows.Forms.Panel()
        Me.But_AbbruchNeudaten = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Bedienelemente = New System.Windows.Forms.Panel()
        Me.BJahr = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Pan_Festwerte = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Gro_SQLFilter = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Grob_Steuertasten = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar2 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.But_Beenden = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.DatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueDatenEinlesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlleDatenInTextdateiSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.NeueDatenbankErstellenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankinhaltLöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPort16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMHTWMJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GermanDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GermanTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerbrauchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmporiaVUE21DataSet = New EnergyAnalyzer.EmporiaVUE21DataSet()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VerbrauchTableAdapter = New EnergyAnalyzer.EmporiaVUE21DataSetTableAdapters.VerbrauchTableAdapter()
        Me.Pan_DatenLaden.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Bedienelemente.SuspendLayout()
        Me.Pan_Festwerte.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Gro_SQLFilter.SuspendLayout()
        Me.Grob_Steuertasten.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerbrauchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmporiaVUE21DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 262)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(226, 76)
        Me.TextBox1.TabIndex = 1
        '
        'Pan_DatenLaden
        '
        Me.Pan_DatenLaden.BackColor = System.Drawing.Color.YellowGreen
        Me.Pan_DatenLaden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pan_DatenLaden.Controls.Add(Me.But_AbbruchNeudaten)
        Me.Pan_DatenLaden.Controls.Add(Me.Label8)
        Me.Pan_DatenLaden.Controls.Add(Me.Label7)
        Me.Pan_DatenLaden.Controls.Add(Me.Label6)
        Me.Pan_DatenLaden.Controls.Add(Me.Label5)
        Me.Pan_DatenLaden.Controls.Add(Me.Label4)
        Me.Pan_DatenLaden.Controls.Add(Me.Label3)
        Me.Pan_DatenLaden.Controls.Add(Me.Label2)
        Me.Pan_DatenLaden.Controls.Add(Me.Label1)
        Me.Pan_DatenLaden.Location = New System.Drawing.Point(257, 126)
        Me.Pan_DatenLaden.Name = "Pan_DatenLaden"
        Me.Pan_DatenLaden.Size = New System.Drawing.Size(286, 199)
        Me.Pan_DatenLaden.TabIndex = 10
        Me.Pan_DatenLaden.Visible = False
        '
        'But_AbbruchNeudaten
        '
        Me.But_AbbruchNeudaten.BackColor = System.Drawing.Color.OliveDrab
        Me.But_AbbruchNeudaten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_AbbruchNeudaten.Location = New System.Drawing.Point(101, 153)
        Me.But_AbbruchNeudaten.Name = "But_AbbruchNeudaten"
        Me.But_AbbruchNeudaten.Size = New System.Drawing.Size(90, 25)
        Me.But_AbbruchNeudaten.TabIndex = 8
        Me.But_AbbruchNeudaten.Text = "Abbruch"
        Me.But_AbbruchNeudaten.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(185, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 23)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(154, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "von"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(95, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 23)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Lese Zeile "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(102, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 32)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "neu hinzugefügte Daten"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(257, 37)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Füge, wenn vorhanden, neue Datensätze hinzu. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bitte ei" &
    "n wenig Geduld!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.OliveDrab
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(278, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Datenbank wird aktualisiert"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Green
        Me.Panel2.Controls.Add(Me.Bedienelemente)
        Me.Panel2.Controls.Add(Me.Grob_Steuertasten)
        Me.Panel2.Controls.Add(Me.StatusStrip1)
        Me.Panel2.Controls.Add(Me.But_Beenden)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(0, 608)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1264, 153)
        Me.Panel2.TabIndex = 12
        '
        'Bedienelemente
        '
        Me.Bedienelemente.Controls.Add(Me.BJahr)
        Me.Bedienelemente.Controls.Add(Me.Label23)
        Me.Bedienelemente.Controls.Add(Me.RadioButton8)
        Me.Bedienelemente.Controls.Add(Me.RadioButton7)
        Me.Bedienelemente.Controls.Add(Me.RadioButton5)
        Me.Bedienelemente.Controls.Add(Me.Pan_Festwerte)
        Me.Bedienelemente.Controls.Add(Me.GroupBox1)
        Me.Bedienelemente.Controls.Add(Me.Gro_SQLFilter)
        Me.Bedienelemente.Location = New System.Drawing.Point(154, 0)
        Me.Bedienelemente.Name = "Bedienelemente"
        Me.Bedienelemente.Size = New System.Drawing.Size(923, 128)
        Me.Bedienelemente.TabIndex = 64
        '
        'BJahr
        '
        Me.BJahr.BackColor = System.Drawing.Color.ForestGreen
        Me.BJahr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BJahr.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.BJahr.ForeColor = System.Drawing.Color.PaleGreen
        Me.BJahr.FormattingEnabled = True
        Me.BJahr.Items.AddRange(New Object() {"2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "ALLE", "ALLES"})
        Me.BJahr.Location = New System.Drawing.Point(92, 64)
        Me.BJahr.MaxLength = 5
        Me.BJahr.Name = "BJahr"
        Me.BJahr.Size = New System.Drawing.Size(76, 27)
        Me.BJahr.TabIndex = 81
        Me.BJahr.Text = "2024"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(17, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 36)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "*  Jahr  *"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.BackColor = System.Drawing.Color.ForestGreen
        Me.RadioButton8.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.RadioButton8.FlatAppearance.CheckedBackColor = System.Drawing.Color.PaleGreen
        Me.RadioButton8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Location = New System.Drawing.Point(240, 65)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(137, 27)
        Me.RadioButton8.TabIndex = 78
        Me.RadioButton8.Text = "Tag X"
        Me.RadioButton8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.BackColor = System.Drawing.Color.ForestGreen
        Me.RadioButton7.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.RadioButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.PaleGreen
        Me.RadioButton7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Location = New System.Drawing.Point(240, 93)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(137, 27)
        Me.RadioButton7.TabIndex = 77
        Me.RadioButton7.Text = "Datumsbereich"
        Me.RadioButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.BackColor = System.Drawing.Color.ForestGreen
        Me.RadioButton5.Checked = True
        Me.RadioButton5.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.GreenYellow
        Me.RadioButton5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.GreenYellow
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.Location = New System.Drawing.Point(240, 37)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(137, 27)
        Me.RadioButton5.TabIndex = 75
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Alle Tage"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'Pan_Festwerte
        '
        Me.Pan_Festwerte.Controls.Add(Me.Label21)
        Me.Pan_Festwerte.Controls.Add(Me.Label22)
        Me.Pan_Festwerte.Controls.Add(Me.Label19)
        Me.Pan_Festwerte.Controls.Add(Me.Label20)
        Me.Pan_Festwerte.Controls.Add(Me.Label9)
        Me.Pan_Festwerte.Controls.Add(Me.Label18)
        Me.Pan_Festwerte.Controls.Add(Me.Label10)
        Me.Pan_Festwerte.Controls.Add(Me.Label116)
        Me.Pan_Festwerte.Controls.Add(Me.Label12)
        Me.Pan_Festwerte.Controls.Add(Me.Label117)
        Me.Pan_Festwerte.Controls.Add(Me.Label13)
        Me.Pan_Festwerte.Controls.Add(Me.Label17)
        Me.Pan_Festwerte.Controls.Add(Me.Label11)
        Me.Pan_Festwerte.Controls.Add(Me.Label16)
        Me.Pan_Festwerte.Location = New System.Drawing.Point(2, 0)
        Me.Pan_Festwerte.Name = "Pan_Festwerte"
        Me.Pan_Festwerte.Size = New System.Drawing.Size(915, 31)
        Me.Pan_Festwerte.TabIndex = 65
        Me.Pan_Festwerte.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.GreenYellow
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(688, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 21)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "00.00"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label22.ForeColor = System.Drawing.Color.Ivory
        Me.Label22.Location = New System.Drawing.Point(581, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 21)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = " Preis kWh in €  4Q"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.GreenYellow
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(535, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 21)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "00.00"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label20.ForeColor = System.Drawing.Color.Ivory
        Me.Label20.Location = New System.Drawing.Point(428, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 21)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = " Preis kWh in €  3Q"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.GreenYellow
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(382, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 21)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "00.00"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label18.ForeColor = System.Drawing.Color.Ivory
        Me.Label18.Location = New System.Drawing.Point(275, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 21)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = " Preis kWh in €  2Q"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label10.Location = New System.Drawing.Point(1, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 21)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Abschlag €"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.GreenYellow
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label116.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(872, 8)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 21)
        Me.Label116.TabIndex = 46
        Me.Label116.Text = "2"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.GreenYellow
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(229, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 21)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "00.00"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label117.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label117.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label117.Location = New System.Drawing.Point(845, 8)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(27, 21)
        Me.Label117.TabIndex = 45
        Me.Label117.Text = "PH"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label13.ForeColor = System.Drawing.Color.Ivory
        Me.Label13.Location = New System.Drawing.Point(119, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 21)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = " Preis kWh in €  1Q"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label17.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label17.Location = New System.Drawing.Point(734, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 21)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Grundpreis €"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.GreenYellow
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(66, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 21)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "000.00"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.GreenYellow
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(804, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 21)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "00.00"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Location = New System.Drawing.Point(710, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(119, 92)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ForeColor = System.Drawing.Color.White
        Me.CheckBox7.Location = New System.Drawing.Point(23, 42)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox7.TabIndex = 8
        Me.CheckBox7.Text = "S09 - S16"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Location = New System.Drawing.Point(23, 26)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "S01- S08"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Gro_SQLFilter
        '
        Me.Gro_SQLFilter.Controls.Add(Me.Button6)
        Me.Gro_SQLFilter.Controls.Add(Me.Label14)
        Me.Gro_SQLFilter.Controls.Add(Me.Label15)
        Me.Gro_SQLFilter.Controls.Add(Me.DateTimePicker2)
        Me.Gro_SQLFilter.Controls.Add(Me.DateTimePicker1)
        Me.Gro_SQLFilter.Location = New System.Drawing.Point(389, 28)
        Me.Gro_SQLFilter.Name = "Gro_SQLFilter"
        Me.Gro_SQLFilter.Size = New System.Drawing.Size(317, 93)
        Me.Gro_SQLFilter.TabIndex = 64
        Me.Gro_SQLFilter.TabStop = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.ForestGreen
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Lime
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.Button6.ForeColor = System.Drawing.Color.LawnGreen
        Me.Button6.Location = New System.Drawing.Point(201, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 65)
        Me.Button6.TabIndex = 17
        Me.Button6.Text = "Selektiondaten im Diagramm anzeigen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.LightGreen
        Me.Label14.Location = New System.Drawing.Point(7, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 18)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Von"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.LightGreen
        Me.Label15.Location = New System.Drawing.Point(5, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 18)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Bis"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Checked = False
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(42, 54)
        Me.DateTimePicker2.MaxDate = New Date(2050, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(153, 26)
        Me.DateTimePicker2.TabIndex = 14
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.LimeGreen
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.Maroon
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.OliveDrab
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(42, 18)
        Me.DateTimePicker1.MaxDate = New Date(2050, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(153, 26)
        Me.DateTimePicker1.TabIndex = 11
        '
        'Grob_Steuertasten
        '
        Me.Grob_Steuertasten.Controls.Add(Me.RadioButton4)
        Me.Grob_Steuertasten.Controls.Add(Me.RadioButton3)
        Me.Grob_Steuertasten.Controls.Add(Me.RadioButton2)
        Me.Grob_Steuertasten.Controls.Add(Me.RadioButton1)
        Me.Grob_Steuertasten.Location = New System.Drawing.Point(11, 6)
        Me.Grob_Steuertasten.Name = "Grob_Steuertasten"
        Me.Grob_Steuertasten.Size = New System.Drawing.Size(120, 106)
        Me.Grob_Steuertasten.TabIndex = 8
        Me.Grob_Steuertasten.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.BackColor = System.Drawing.Color.LimeGreen
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.Location = New System.Drawing.Point(2, 31)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(116, 23)
        Me.RadioButton4.TabIndex = 37
        Me.RadioButton4.Text = "Dashboard"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.BackColor = System.Drawing.Color.LimeGreen
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(2, 55)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(116, 25)
        Me.RadioButton3.TabIndex = 36
        Me.RadioButton3.Text = "Diagramme zeigen"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.BackColor = System.Drawing.Color.LimeGreen
        Me.RadioButton2.Checked = True
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(2, 7)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(116, 23)
        Me.RadioButton2.TabIndex = 35
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Daten/Tabelle"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackColor = System.Drawing.Color.LimeGreen
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(2, 81)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(116, 23)
        Me.RadioButton1.TabIndex = 34
        Me.RadioButton1.Text = " Rohdaten zeigen"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel6, Me.ToolStripProgressBar2, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel11, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 131)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1264, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.LightGreen
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(85, 17)
        Me.ToolStripStatusLabel4.Text = "Hinweise:   -->"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(500, 17)
        Me.ToolStripStatusLabel6.ToolTipText = " Statuszeile "
        '
        'ToolStripProgressBar2
        '
        Me.ToolStripProgressBar2.AutoSize = False
        Me.ToolStripProgressBar2.Name = "ToolStripProgressBar2"
        Me.ToolStripProgressBar2.Size = New System.Drawing.Size(150, 16)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoToolTip = True
        Me.ToolStripStatusLabel7.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(84, 17)
        Me.ToolStripStatusLabel7.Text = "000000/000000"
        Me.ToolStripStatusLabel7.ToolTipText = " Anzahl Datensätze in Tabelle "
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel8.Text = "   "
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(66, 17)
        Me.ToolStripStatusLabel9.Text = "Aktualisiert"
        Me.ToolStripStatusLabel9.ToolTipText = " Zuletzt durchgeführte Datenbankaktualisierung "
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel10.Text = "   "
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel1.Text = "           "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.YellowGreen
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'But_Beenden
        '
        Me.But_Beenden.BackColor = System.Drawing.Color.LimeGreen
        Me.But_Beenden.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.But_Beenden.ForeColor = System.Drawing.Color.Black
        Me.But_Beenden.Image = My.Resources.Resources.Beenden
        Me.But_Beenden.Location = New System.Drawing.Point(1179, 47)
        Me.But_Beenden.Name = "But_Beenden"
        Me.But_Beenden.Size = New System.Drawing.Size(60, 65)
        Me.But_Beenden.TabIndex = 29
        Me.But_Beenden.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.DatenToolStripMenuItem, Me.AnsichtToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem, Me.ToolStripMenuItem5})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(117, 6)
        '
        'DatenToolStripMenuItem
        '
        Me.DatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeueDatenEinlesenToolStripMenuItem, Me.ToolStripMenuItem6, Me.AlleDatenInTextdateiSpeichernToolStripMenuItem, Me.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1, Me.ToolStripMenuItem7, Me.NeueDatenbankErstellenToolStripMenuItem1, Me.DatenbankinhaltLöschenToolStripMenuItem1})
        Me.DatenToolStripMenuItem.Name = "DatenToolStripMenuItem"
        Me.DatenToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.DatenToolStripMenuItem.Text = "Daten"
        '
        'NeueDatenEinlesenToolStripMenuItem
        '
        Me.NeueDatenEinlesenToolStripMenuItem.Name = "NeueDatenEinlesenToolStripMenuItem"
        Me.NeueDatenEinlesenToolStripMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.NeueDatenEinlesenToolStripMenuItem.Text = "Neue Daten einlesen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(285, 6)
        '
        'AlleDatenInTextdateiSpeichernToolStripMenuItem
        '
        Me.AlleDatenInTextdateiSpeichernToolStripMenuItem.Name = "AlleDatenInTextdateiSpeichernToolStripMenuItem"
        Me.AlleDatenInTextdateiSpeichernToolStripMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.AlleDatenInTextdateiSpeichernToolStripMenuItem.Text = "Alle Daten in Textdatei speichern"
        '
        'TabelleninhaltInTextdateiSpeichernToolStripMenuItem1
        '
        Me.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1.Name = "TabelleninhaltInTextdateiSpeichernToolStripMenuItem1"
        Me.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1.Size = New System.Drawing.Size(288, 22)
        Me.TabelleninhaltInTextdateiSpeichernToolStripMenuItem1.Text = "Nur Stundendaten in Textdatei speichern"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(285, 6)
        '
        'NeueDatenbankErstellenToolStripMenuItem1
        '
        Me.NeueDatenbankErstellenToolStripMenuItem1.Name = "NeueDatenbankErstellenToolStripMenuItem1"
        Me.NeueDatenbankErstellenToolStripMenuItem1.Size = New System.Drawing.Size(288, 22)
        Me.NeueDatenbankErstellenToolStripMenuItem1.Text = "Neue Datenbank erstellen"
        '
        'DatenbankinhaltLöschenToolStripMenuItem1
        '
        Me.DatenbankinhaltLöschenToolStripMenuItem1.Name = "DatenbankinhaltLöschenToolStripMenuItem1"
        Me.DatenbankinhaltLöschenToolStripMenuItem1.Size = New System.Drawing.Size(288, 22)
        Me.DatenbankinhaltLöschenToolStripMenuItem1.Text = "Datenbankinhalt löschen"
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinstellungenToolStripMenuItem})
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.AnsichtToolStripMenuItem.Text = "Ansicht"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem1})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(95, 22)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DarkSeaGreen
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 18
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatumDataGridViewTextBoxColumn, Me.L1DataGridViewTextBoxColumn, Me.L2DataGridViewTextBoxColumn, Me.L3DataGridViewTextBoxColumn, Me.SPort1DataGridViewTextBoxColumn, Me.SPort2DataGridViewTextBoxColumn, Me.SPort3DataGridViewTextBoxColumn, Me.SPort4DataGridViewTextBoxColumn, Me.SPort5DataGridViewTextBoxColumn, Me.SPort6DataGridViewTextBoxColumn, Me.SPort7DataGridViewTextBoxColumn, Me.SPort8DataGridViewTextBoxColumn, Me.SPort9DataGridViewTextBoxColumn, Me.SPort10DataGridViewTextBoxColumn, Me.SPort11DataGridViewTextBoxColumn, Me.SPort12DataGridViewTextBoxColumn, Me.SPort13DataGridViewTextBoxColumn, Me.SPort14DataGridViewTextBoxColumn, Me.SPort15DataGridViewTextBoxColumn, Me.SPort16DataGridViewTextBoxColumn, Me.SMHTWMJDataGridViewTextBoxColumn, Me.GermanDateDataGridViewTextBoxColumn, Me.GermanTimeDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VerbrauchBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.DarkGreen
        Me.DataGridView1.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(1264, 584)
        Me.DataGridView1.TabIndex = 14
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Frozen = True
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'L1DataGridViewTextBoxColumn
        '
        Me.L1DataGridViewTextBoxColumn.DataPropertyName = "L1"
        Me.L1DataGridViewTextBoxColumn.Frozen = True
        Me.L1DataGridViewTextBoxColumn.HeaderText = "L1"
        Me.L1DataGridViewTextBoxColumn.Name = "L1DataGridViewTextBoxColumn"
        Me.L1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'L2DataGridViewTextBoxColumn
        '
        Me.L2DataGridViewTextBoxColumn.DataPropertyName = "L2"
        Me.L2DataGridViewTextBoxColumn.Frozen = True
        Me.L2DataGridViewTextBoxColumn.HeaderText = "L2"
        Me.L2DataGridViewTextBoxColumn.Name = "L2DataGridViewTextBoxColumn"
        Me.L2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'L3DataGridViewTextBoxColumn
        '
        Me.L3DataGridViewTextBoxColumn.DataPropertyName = "L3"
        Me.L3DataGridViewTextBoxColumn.Frozen = True
        Me.L3DataGridViewTextBoxColumn.HeaderText = "L3"
        Me.L3DataGridViewTextBoxColumn.Name = "L3DataGridViewTextBoxColumn"
        Me.L3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort1DataGridViewTextBoxColumn
        '
        Me.SPort1DataGridViewTextBoxColumn.DataPropertyName = "SPort1"
        Me.SPort1DataGridViewTextBoxColumn.Frozen = True
        Me.SPort1DataGridViewTextBoxColumn.HeaderText = "SPort1"
        Me.SPort1DataGridViewTextBoxColumn.Name = "SPort1DataGridViewTextBoxColumn"
        Me.SPort1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort2DataGridViewTextBoxColumn
        '
        Me.SPort2DataGridViewTextBoxColumn.DataPropertyName = "SPort2"
        Me.SPort2DataGridViewTextBoxColumn.Frozen = True
        Me.SPort2DataGridViewTextBoxColumn.HeaderText = "SPort2"
        Me.SPort2DataGridViewTextBoxColumn.Name = "SPort2DataGridViewTextBoxColumn"
        Me.SPort2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort3DataGridViewTextBoxColumn
        '
        Me.SPort3DataGridViewTextBoxColumn.DataPropertyName = "SPort3"
        Me.SPort3DataGridViewTextBoxColumn.Frozen = True
        Me.SPort3DataGridViewTextBoxColumn.HeaderText = "SPort3"
        Me.SPort3DataGridViewTextBoxColumn.Name = "SPort3DataGridViewTextBoxColumn"
        Me.SPort3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort4DataGridViewTextBoxColumn
        '
        Me.SPort4DataGridViewTextBoxColumn.DataPropertyName = "SPort4"
        Me.SPort4DataGridViewTextBoxColumn.Frozen = True
        Me.SPort4DataGridViewTextBoxColumn.HeaderText = "SPort4"
        Me.SPort4DataGridViewTextBoxColumn.Name = "SPort4DataGridViewTextBoxColumn"
        Me.SPort4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort5DataGridViewTextBoxColumn
        '
        Me.SPort5DataGridViewTextBoxColumn.DataPropertyName = "SPort5"
        Me.SPort5DataGridViewTextBoxColumn.Frozen = True
        Me.SPort5DataGridViewTextBoxColumn.HeaderText = "SPort5"
        Me.SPort5DataGridViewTextBoxColumn.Name = "SPort5DataGridViewTextBoxColumn"
        Me.SPort5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort6DataGridViewTextBoxColumn
        '
        Me.SPort6DataGridViewTextBoxColumn.DataPropertyName = "SPort6"
        Me.SPort6DataGridViewTextBoxColumn.Frozen = True
        Me.SPort6DataGridViewTextBoxColumn.HeaderText = "SPort6"
        Me.SPort6DataGridViewTextBoxColumn.Name = "SPort6DataGridViewTextBoxColumn"
        Me.SPort6DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort7DataGridViewTextBoxColumn
        '
        Me.SPort7DataGridViewTextBoxColumn.DataPropertyName = "SPort7"
        Me.SPort7DataGridViewTextBoxColumn.Frozen = True
        Me.SPort7DataGridViewTextBoxColumn.HeaderText = "SPort7"
        Me.SPort7DataGridViewTextBoxColumn.Name = "SPort7DataGridViewTextBoxColumn"
        Me.SPort7DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort8DataGridViewTextBoxColumn
        '
        Me.SPort8DataGridViewTextBoxColumn.DataPropertyName = "SPort8"
        Me.SPort8DataGridViewTextBoxColumn.Frozen = True
        Me.SPort8DataGridViewTextBoxColumn.HeaderText = "SPort8"
        Me.SPort8DataGridViewTextBoxColumn.Name = "SPort8DataGridViewTextBoxColumn"
        Me.SPort8DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort9DataGridViewTextBoxColumn
        '
        Me.SPort9DataGridViewTextBoxColumn.DataPropertyName = "SPort9"
        Me.SPort9DataGridViewTextBoxColumn.Frozen = True
        Me.SPort9DataGridViewTextBoxColumn.HeaderText = "SPort9"
        Me.SPort9DataGridViewTextBoxColumn.Name = "SPort9DataGridViewTextBoxColumn"
        Me.SPort9DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort10DataGridViewTextBoxColumn
        '
        Me.SPort10DataGridViewTextBoxColumn.DataPropertyName = "SPort10"
        Me.SPort10DataGridViewTextBoxColumn.Frozen = True
        Me.SPort10DataGridViewTextBoxColumn.HeaderText = "SPort10"
        Me.SPort10DataGridViewTextBoxColumn.Name = "SPort10DataGridViewTextBoxColumn"
        Me.SPort10DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort11DataGridViewTextBoxColumn
        '
        Me.SPort11DataGridViewTextBoxColumn.DataPropertyName = "SPort11"
        Me.SPort11DataGridViewTextBoxColumn.Frozen = True
        Me.SPort11DataGridViewTextBoxColumn.HeaderText = "SPort11"
        Me.SPort11DataGridViewTextBoxColumn.Name = "SPort11DataGridViewTextBoxColumn"
        Me.SPort11DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort12DataGridViewTextBoxColumn
        '
        Me.SPort12DataGridViewTextBoxColumn.DataPropertyName = "SPort12"
        Me.SPort12DataGridViewTextBoxColumn.Frozen = True
        Me.SPort12DataGridViewTextBoxColumn.HeaderText = "SPort12"
        Me.SPort12DataGridViewTextBoxColumn.Name = "SPort12DataGridViewTextBoxColumn"
        Me.SPort12DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort13DataGridViewTextBoxColumn
        '
        Me.SPort13DataGridViewTextBoxColumn.DataPropertyName = "SPort13"
        Me.SPort13DataGridViewTextBoxColumn.Frozen = True
        Me.SPort13DataGridViewTextBoxColumn.HeaderText = "SPort13"
        Me.SPort13DataGridViewTextBoxColumn.Name = "SPort13DataGridViewTextBoxColumn"
        Me.SPort13DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort14DataGridViewTextBoxColumn
        '
        Me.SPort14DataGridViewTextBoxColumn.DataPropertyName = "SPort14"
        Me.SPort14DataGridViewTextBoxColumn.Frozen = True
        Me.SPort14DataGridViewTextBoxColumn.HeaderText = "SPort14"
        Me.SPort14DataGridViewTextBoxColumn.Name = "SPort14DataGridViewTextBoxColumn"
        Me.SPort14DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort15DataGridViewTextBoxColumn
        '
        Me.SPort15DataGridViewTextBoxColumn.DataPropertyName = "SPort15"
        Me.SPort15DataGridViewTextBoxColumn.Frozen = True
        Me.SPort15DataGridViewTextBoxColumn.HeaderText = "SPort15"
        Me.SPort15DataGridViewTextBoxColumn.Name = "SPort15DataGridViewTextBoxColumn"
        Me.SPort15DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SPort16DataGridViewTextBoxColumn
        '
        Me.SPort16DataGridViewTextBoxColumn.DataPropertyName = "SPort16"
        Me.SPort16DataGridViewTextBoxColumn.Frozen = True
        Me.SPort16DataGridViewTextBoxColumn.HeaderText = "SPort16"
        Me.SPort16DataGridViewTextBoxColumn.Name = "SPort16DataGridViewTextBoxColumn"
        Me.SPort16DataGridViewTextBoxColumn.ReadOnly = True
        '
        'SMHTWMJDataGridViewTextBoxColumn
        '
        Me.SMHTWMJDataGridViewTextBoxColumn.DataPropertyName = "SMHTWMJ"
        Me.SMHTWMJDataGridViewTextBoxColumn.Frozen = True
        Me.SMHTWMJDataGridViewTextBoxColumn.HeaderText = "SMHTWMJ"
        Me.SMHTWMJDataGridViewTextBoxColumn.Name = "SMHTWMJDataGridViewTextBoxColumn"
        Me.SMHTWMJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GermanDateDataGridViewTextBoxColumn
        '
        Me.GermanDateDataGridViewTextBoxColumn.DataPropertyName = "GermanDate"
        Me.GermanDateDataGridViewTextBoxColumn.Frozen = True
        Me.GermanDateDataGridViewTextBoxColumn.HeaderText = "GermanDate"
        Me.GermanDateDataGridViewTextBoxColumn.Name = "GermanDateDataGridViewTextBoxColumn"
        Me.GermanDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GermanTimeDataGridViewTextBoxColumn
        '
        Me.GermanTimeDataGridViewTextBoxColumn.DataPropertyName = "GermanTime"
        Me.GermanTimeDataGridViewTextBoxColumn.Frozen = True
        Me.GermanTimeDataGridViewTextBoxColumn.HeaderText = "GermanTime"
        Me.GermanTimeDataGridViewTextBoxColumn.Name = "GermanTimeDataGridViewTextBoxColumn"
        Me.GermanTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VerbrauchBindingSource
        '
        Me.VerbrauchBindingSource.DataMember = "Verbrauch"
        Me.VerbrauchBindingSource.DataSource = Me.EmporiaVUE21DataSet
        '
        'EmporiaVUE21DataSet
        '
        Me.EmporiaVUE21DataSet.DataSetName = "EmporiaVUE21DataSet"
        Me.EmporiaVUE21DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VerbrauchTableAdapter
        '
        Me.VerbrauchTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 761)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Pan_DatenLaden)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1280, 800)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ENERGIE ANALYZER"
        Me.Pan_DatenLaden.ResumeLayout(False)
        Me.Pan_DatenLaden.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Bedienelemente.ResumeLayout(False)
        Me.Pan_Festwerte.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Gro_SQLFilter.ResumeLayout(False)
        Me.Grob_Steuertasten.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerbrauchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmporiaVUE21DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox1 As Windows.Forms.TextBox
    Friend WithEvents Pan_DatenLaden As Windows.Forms.Panel
    Friend WithEvents But_AbbruchNeudaten As Windows.Forms.Button
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Panel2 As Windows.Forms.Panel
    Friend WithEvents Grob_Steuertasten As Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As Windows.Forms.RadioButton
    Friend WithEvents StatusStrip1 As Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel4 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar2 As Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel7 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel11 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents But_Beenden As Windows.Forms.Button
    Friend WithEvents MenuStrip1 As Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsichtToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeueDatenEinlesenToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmporiavuE21DataSet1 As EnergyAnalyzer.EmporiaVUE21DataSet
    Friend WithEvents TableAdapterManager1 As EnergyAnalyzer.EmporiaVUE21DataSetTableAdapters.TableAdapterManager
    Friend WithEvents VerbrauchTableAdapter1 As EnergyAnalyzer.EmporiaVUE21DataSetTableAdapters.VerbrauchTableAdapter
    Friend WithEvents InfoToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As Windows.Forms.DataGridView
    Friend WithEvents Bedienelemente As Windows.Forms.Panel
    Friend WithEvents Pan_Festwerte As Windows.Forms.GroupBox
    Friend WithEvents Label21 As Windows.Forms.Label
    Friend WithEvents Label22 As Windows.Forms.Label
    Friend WithEvents Label19 As Windows.Forms.Label
    Friend WithEvents Label20 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label18 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label116 As Windows.Forms.Label
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents Label117 As Windows.Forms.Label
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents Label16 As Windows.Forms.Label
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As Windows.Forms.CheckBox
    Friend WithEvents Gro_SQLFilter As Windows.Forms.GroupBox
    Friend WithEvents Button6 As Windows.Forms.Button
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As Windows.Forms.DateTimePicker
    Friend WithEvents ToolStripStatusLabel1 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RadioButton8 As Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As Windows.Forms.RadioButton
    Friend WithEvents ToolStripMenuItem5 As Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As Windows.Forms.ToolStripSeparator
    Friend WithEvents TabelleninhaltInTextdateiSpeichernToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleDatenInTextdateiSpeichernToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As Windows.Forms.ToolStripSeparator
    Friend WithEvents NeueDatenbankErstellenToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenbankinhaltLöschenToolStripMenuItem1 As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label23 As Windows.Forms.Label
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
    Friend WithEvents BJahr As Windows.Forms.ComboBox
    Friend WithEvents EmporiaVUE21DataSet As EmporiaVUE21DataSet
    Friend WithEvents VerbrauchBindingSource As Windows.Forms.BindingSource
    Friend WithEvents VerbrauchTableAdapter As EmporiaVUE21DataSetTableAdapters.VerbrauchTableAdapter
    Friend WithEvents DatumDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L1DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L2DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L3DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort1DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort2DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort3DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort4DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort5DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort6DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort7DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort8DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort9DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort10DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort11DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort12DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort13DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort14DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort15DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPort16DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMHTWMJDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GermanDateDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GermanTimeDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Einstellung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wert = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.But_Übernehmen = New System.Windows.Forms.Button()
        Me.But_Abbrechen = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.DarkSeaGreen
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Einstellung, Me.Wert})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(460, 500)
        Me.DataGridView1.TabIndex = 0
        '
        'Einstellung
        '
        Me.Einstellung.HeaderText = "Einstellung"
        Me.Einstellung.Name = "Einstellung"
        Me.Einstellung.ReadOnly = True
        Me.Einstellung.Width = 240
        '
        'Wert
        '
        Me.Wert.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Wert.HeaderText = "Wert"
        Me.Wert.Name = "Wert"
        '
        'But_Übernehmen
        '
        Me.But_Übernehmen.Location = New System.Drawing.Point(276, 522)
        Me.But_Übernehmen.Name = "But_Übernehmen"
        Me.But_Übernehmen.Size = New System.Drawing.Size(95, 28)
        Me.But_Übernehmen.TabIndex = 1
        Me.But_Übernehmen.Text = "Übernehmen"
        Me.But_Übernehmen.UseVisualStyleBackColor = True
        '
        'But_Abbrechen
        '
        Me.But_Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.But_Abbrechen.Location = New System.Drawing.Point(377, 522)
        Me.But_Abbrechen.Name = "But_Abbrechen"
        Me.But_Abbrechen.Size = New System.Drawing.Size(95, 28)
        Me.But_Abbrechen.TabIndex = 2
        Me.But_Abbrechen.Text = "Abbrechen"
        Me.But_Abbrechen.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.But_Übernehmen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.YellowGreen
        Me.CancelButton = Me.But_Abbrechen
        Me.ClientSize = New System.Drawing.Size(484, 561)
        Me.Controls.Add(Me.But_Abbrechen)
        Me.Controls.Add(Me.But_Übernehmen)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Einstellungen"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As Windows.Forms.DataGridView
    Friend WithEvents Einstellung As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wert As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents But_Übernehmen As Windows.Forms.Button
    Friend WithEvents But_Abbrechen As Windows.Forms.Button
End Class

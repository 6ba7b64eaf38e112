<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class werkblad
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ClstabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentaarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrogebolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NattebolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RelvochtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbsvochtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnthalpieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoelbaarLuchtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoelbaarWaterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatentWaterdampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaWDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DauwpuntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DampspanningDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoortMasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoortVolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoogteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LuchtdrukDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XposDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YposDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClstabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NDataGridViewTextBoxColumn, Me.CommentaarDataGridViewTextBoxColumn, Me.DrogebolDataGridViewTextBoxColumn, Me.NattebolDataGridViewTextBoxColumn, Me.RelvochtDataGridViewTextBoxColumn, Me.AbsvochtDataGridViewTextBoxColumn, Me.DeltaADataGridViewTextBoxColumn, Me.EnthalpieDataGridViewTextBoxColumn, Me.DeltaEDataGridViewTextBoxColumn, Me.VoelbaarLuchtDataGridViewTextBoxColumn, Me.DeltaLDataGridViewTextBoxColumn, Me.VoelbaarWaterDataGridViewTextBoxColumn, Me.DeltaWDataGridViewTextBoxColumn, Me.LatentWaterdampDataGridViewTextBoxColumn, Me.DeltaWDDataGridViewTextBoxColumn, Me.DauwpuntDataGridViewTextBoxColumn, Me.DampspanningDataGridViewTextBoxColumn, Me.SoortMasDataGridViewTextBoxColumn, Me.SoortVolDataGridViewTextBoxColumn, Me.HoogteDataGridViewTextBoxColumn, Me.LuchtdrukDataGridViewTextBoxColumn, Me.XposDataGridViewTextBoxColumn, Me.YposDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ClstabelBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(1028, 528)
        Me.DataGridView1.TabIndex = 0
        '
        'ClstabelBindingSource
        '
        Me.ClstabelBindingSource.DataSource = GetType(psychrometric_Pro.Cls_tabel)
        '
        'NDataGridViewTextBoxColumn
        '
        Me.NDataGridViewTextBoxColumn.DataPropertyName = "N"
        Me.NDataGridViewTextBoxColumn.HeaderText = "N"
        Me.NDataGridViewTextBoxColumn.Name = "NDataGridViewTextBoxColumn"
        '
        'CommentaarDataGridViewTextBoxColumn
        '
        Me.CommentaarDataGridViewTextBoxColumn.DataPropertyName = "Commentaar"
        Me.CommentaarDataGridViewTextBoxColumn.HeaderText = "Comment"
        Me.CommentaarDataGridViewTextBoxColumn.Name = "CommentaarDataGridViewTextBoxColumn"
        '
        'DrogebolDataGridViewTextBoxColumn
        '
        Me.DrogebolDataGridViewTextBoxColumn.DataPropertyName = "Droge_bol"
        Me.DrogebolDataGridViewTextBoxColumn.HeaderText = "Dry"
        Me.DrogebolDataGridViewTextBoxColumn.Name = "DrogebolDataGridViewTextBoxColumn"
        '
        'NattebolDataGridViewTextBoxColumn
        '
        Me.NattebolDataGridViewTextBoxColumn.DataPropertyName = "Natte_bol"
        Me.NattebolDataGridViewTextBoxColumn.HeaderText = "Wet"
        Me.NattebolDataGridViewTextBoxColumn.Name = "NattebolDataGridViewTextBoxColumn"
        '
        'RelvochtDataGridViewTextBoxColumn
        '
        Me.RelvochtDataGridViewTextBoxColumn.DataPropertyName = "rel_vocht"
        Me.RelvochtDataGridViewTextBoxColumn.HeaderText = "Humidity"
        Me.RelvochtDataGridViewTextBoxColumn.Name = "RelvochtDataGridViewTextBoxColumn"
        '
        'AbsvochtDataGridViewTextBoxColumn
        '
        Me.AbsvochtDataGridViewTextBoxColumn.DataPropertyName = "Abs_vocht"
        Me.AbsvochtDataGridViewTextBoxColumn.HeaderText = "Abs_H"
        Me.AbsvochtDataGridViewTextBoxColumn.Name = "AbsvochtDataGridViewTextBoxColumn"
        '
        'DeltaADataGridViewTextBoxColumn
        '
        Me.DeltaADataGridViewTextBoxColumn.DataPropertyName = "Delta_A"
        Me.DeltaADataGridViewTextBoxColumn.HeaderText = "Delta_A"
        Me.DeltaADataGridViewTextBoxColumn.Name = "DeltaADataGridViewTextBoxColumn"
        '
        'EnthalpieDataGridViewTextBoxColumn
        '
        Me.EnthalpieDataGridViewTextBoxColumn.DataPropertyName = "Enthalpie"
        Me.EnthalpieDataGridViewTextBoxColumn.HeaderText = "Enthalpy"
        Me.EnthalpieDataGridViewTextBoxColumn.Name = "EnthalpieDataGridViewTextBoxColumn"
        '
        'DeltaEDataGridViewTextBoxColumn
        '
        Me.DeltaEDataGridViewTextBoxColumn.DataPropertyName = "Delta_E"
        Me.DeltaEDataGridViewTextBoxColumn.HeaderText = "Delta_E"
        Me.DeltaEDataGridViewTextBoxColumn.Name = "DeltaEDataGridViewTextBoxColumn"
        '
        'VoelbaarLuchtDataGridViewTextBoxColumn
        '
        Me.VoelbaarLuchtDataGridViewTextBoxColumn.DataPropertyName = "Voelbaar_Lucht"
        Me.VoelbaarLuchtDataGridViewTextBoxColumn.HeaderText = "Tangible Air"
        Me.VoelbaarLuchtDataGridViewTextBoxColumn.Name = "VoelbaarLuchtDataGridViewTextBoxColumn"
        '
        'DeltaLDataGridViewTextBoxColumn
        '
        Me.DeltaLDataGridViewTextBoxColumn.DataPropertyName = "Delta_L"
        Me.DeltaLDataGridViewTextBoxColumn.HeaderText = "Delta_A"
        Me.DeltaLDataGridViewTextBoxColumn.Name = "DeltaLDataGridViewTextBoxColumn"
        '
        'VoelbaarWaterDataGridViewTextBoxColumn
        '
        Me.VoelbaarWaterDataGridViewTextBoxColumn.DataPropertyName = "Voelbaar_Water"
        Me.VoelbaarWaterDataGridViewTextBoxColumn.HeaderText = "Tangible Water"
        Me.VoelbaarWaterDataGridViewTextBoxColumn.Name = "VoelbaarWaterDataGridViewTextBoxColumn"
        '
        'DeltaWDataGridViewTextBoxColumn
        '
        Me.DeltaWDataGridViewTextBoxColumn.DataPropertyName = "Delta_W"
        Me.DeltaWDataGridViewTextBoxColumn.HeaderText = "Delta_W"
        Me.DeltaWDataGridViewTextBoxColumn.Name = "DeltaWDataGridViewTextBoxColumn"
        '
        'LatentWaterdampDataGridViewTextBoxColumn
        '
        Me.LatentWaterdampDataGridViewTextBoxColumn.DataPropertyName = "Latent_Waterdamp"
        Me.LatentWaterdampDataGridViewTextBoxColumn.HeaderText = "Latent"
        Me.LatentWaterdampDataGridViewTextBoxColumn.Name = "LatentWaterdampDataGridViewTextBoxColumn"
        '
        'DeltaWDDataGridViewTextBoxColumn
        '
        Me.DeltaWDDataGridViewTextBoxColumn.DataPropertyName = "Delta_WD"
        Me.DeltaWDDataGridViewTextBoxColumn.HeaderText = "Delta_WD"
        Me.DeltaWDDataGridViewTextBoxColumn.Name = "DeltaWDDataGridViewTextBoxColumn"
        '
        'DauwpuntDataGridViewTextBoxColumn
        '
        Me.DauwpuntDataGridViewTextBoxColumn.DataPropertyName = "Dauwpunt"
        Me.DauwpuntDataGridViewTextBoxColumn.HeaderText = "Dew point"
        Me.DauwpuntDataGridViewTextBoxColumn.Name = "DauwpuntDataGridViewTextBoxColumn"
        '
        'DampspanningDataGridViewTextBoxColumn
        '
        Me.DampspanningDataGridViewTextBoxColumn.DataPropertyName = "Dampspanning"
        Me.DampspanningDataGridViewTextBoxColumn.HeaderText = "Vapour P"
        Me.DampspanningDataGridViewTextBoxColumn.Name = "DampspanningDataGridViewTextBoxColumn"
        '
        'SoortMasDataGridViewTextBoxColumn
        '
        Me.SoortMasDataGridViewTextBoxColumn.DataPropertyName = "Soort_Mas"
        Me.SoortMasDataGridViewTextBoxColumn.HeaderText = "Spec.Gravity"
        Me.SoortMasDataGridViewTextBoxColumn.Name = "SoortMasDataGridViewTextBoxColumn"
        '
        'SoortVolDataGridViewTextBoxColumn
        '
        Me.SoortVolDataGridViewTextBoxColumn.DataPropertyName = "Soort_Vol"
        Me.SoortVolDataGridViewTextBoxColumn.HeaderText = "Spec.Volume"
        Me.SoortVolDataGridViewTextBoxColumn.Name = "SoortVolDataGridViewTextBoxColumn"
        '
        'HoogteDataGridViewTextBoxColumn
        '
        Me.HoogteDataGridViewTextBoxColumn.DataPropertyName = "Hoogte"
        Me.HoogteDataGridViewTextBoxColumn.HeaderText = "Height"
        Me.HoogteDataGridViewTextBoxColumn.Name = "HoogteDataGridViewTextBoxColumn"
        '
        'LuchtdrukDataGridViewTextBoxColumn
        '
        Me.LuchtdrukDataGridViewTextBoxColumn.DataPropertyName = "luchtdruk"
        Me.LuchtdrukDataGridViewTextBoxColumn.HeaderText = "Air Pres"
        Me.LuchtdrukDataGridViewTextBoxColumn.Name = "LuchtdrukDataGridViewTextBoxColumn"
        '
        'XposDataGridViewTextBoxColumn
        '
        Me.XposDataGridViewTextBoxColumn.DataPropertyName = "X_pos"
        Me.XposDataGridViewTextBoxColumn.HeaderText = "X_pos"
        Me.XposDataGridViewTextBoxColumn.Name = "XposDataGridViewTextBoxColumn"
        '
        'YposDataGridViewTextBoxColumn
        '
        Me.YposDataGridViewTextBoxColumn.DataPropertyName = "Y_pos"
        Me.YposDataGridViewTextBoxColumn.HeaderText = "Y_pos"
        Me.YposDataGridViewTextBoxColumn.Name = "YposDataGridViewTextBoxColumn"
        '
        'werkblad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 528)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "werkblad"
        Me.Text = "werkblad"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClstabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClstabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrogebolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NattebolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RelvochtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbsvochtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeltaADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnthalpieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeltaEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoelbaarLuchtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeltaLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoelbaarWaterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeltaWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatentWaterdampDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeltaWDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DauwpuntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DampspanningDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoortMasDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoortVolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoogteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LuchtdrukDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XposDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YposDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

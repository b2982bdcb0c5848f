<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dose
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txt_dnm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_did = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_all = New System.Windows.Forms.Button()
        Me.btn_clear = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DoctorDataSet7 = New casepaper.doctorDataSet7()
        Me.DoseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoseTableAdapter = New casepaper.doctorDataSet7TableAdapters.doseTableAdapter()
        Me.g_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_dose = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        CType(Me.DoctorDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_dnm
        '
        Me.txt_dnm.Location = New System.Drawing.Point(136, 45)
        Me.txt_dnm.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_dnm.Name = "txt_dnm"
        Me.txt_dnm.Size = New System.Drawing.Size(150, 26)
        Me.txt_dnm.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 19)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Tablet Name :"
        '
        'txt_did
        '
        Me.txt_did.Enabled = False
        Me.txt_did.Location = New System.Drawing.Point(136, 7)
        Me.txt_did.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_did.Name = "txt_did"
        Me.txt_did.Size = New System.Drawing.Size(52, 26)
        Me.txt_did.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(46, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 19)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Id :"
        '
        'btn_all
        '
        Me.btn_all.Location = New System.Drawing.Point(260, 92)
        Me.btn_all.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_all.Name = "btn_all"
        Me.btn_all.Size = New System.Drawing.Size(69, 30)
        Me.btn_all.TabIndex = 29
        Me.btn_all.Text = "&All"
        Me.btn_all.UseVisualStyleBackColor = True
        '
        'btn_clear
        '
        Me.btn_clear.Location = New System.Drawing.Point(176, 92)
        Me.btn_clear.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(76, 30)
        Me.btn_clear.TabIndex = 28
        Me.btn_clear.Text = "&Clear"
        Me.btn_clear.UseVisualStyleBackColor = True
        '
        'btn_delete
        '
        Me.btn_delete.Location = New System.Drawing.Point(99, 92)
        Me.btn_delete.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(69, 30)
        Me.btn_delete.TabIndex = 27
        Me.btn_delete.Text = "&Delete"
        Me.btn_delete.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(27, 92)
        Me.btn_save.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(64, 30)
        Me.btn_save.TabIndex = 26
        Me.btn_save.Text = "&Save"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.g_id, Me.g_dose})
        Me.DataGridView1.Location = New System.Drawing.Point(23, 141)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(353, 215)
        Me.DataGridView1.TabIndex = 30
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(711, 25)
        Me.FillByToolStrip.TabIndex = 31
        Me.FillByToolStrip.Text = "FillByToolStrip"
        Me.FillByToolStrip.Visible = False
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(35, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        '
        'DoctorDataSet7
        '
        Me.DoctorDataSet7.DataSetName = "doctorDataSet7"
        Me.DoctorDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DoseBindingSource
        '
        Me.DoseBindingSource.DataMember = "dose"
        Me.DoseBindingSource.DataSource = Me.DoctorDataSet7
        '
        'DoseTableAdapter
        '
        Me.DoseTableAdapter.ClearBeforeFill = True
        '
        'g_id
        '
        Me.g_id.HeaderText = "Id"
        Me.g_id.Name = "g_id"
        '
        'g_dose
        '
        Me.g_dose.HeaderText = "Dose "
        Me.g_dose.Name = "g_dose"
        '
        'dose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 383)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn_all)
        Me.Controls.Add(Me.btn_clear)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.txt_dnm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_did)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "dose"
        Me.Text = "dose"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        CType(Me.DoctorDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_dnm As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_did As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_all As System.Windows.Forms.Button
    Friend WithEvents btn_clear As System.Windows.Forms.Button
    Friend WithEvents btn_delete As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DoctorDataSet7 As casepaper.doctorDataSet7
    Friend WithEvents DoseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DoseTableAdapter As casepaper.doctorDataSet7TableAdapters.doseTableAdapter
    Friend WithEvents FillByToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents FillByToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents g_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents g_dose As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

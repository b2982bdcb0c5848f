<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doctor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(doctor))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.doctor_id = New System.Windows.Forms.TextBox()
        Me.doctor_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.doctor_type = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DoctorDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorDataSet = New casepaper.doctorDataSet()
        Me.DoctorDataSetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorDataSet1 = New casepaper.doctorDataSet1()
        Me.DoctorTableAdapter = New casepaper.doctorDataSet1TableAdapters.doctorTableAdapter()
        Me.DoctorDataSet2 = New casepaper.doctorDataSet2()
        Me.DoctorBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorTableAdapter1 = New casepaper.doctorDataSet2TableAdapters.doctorTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Id :"
        '
        'doctor_id
        '
        Me.doctor_id.Enabled = False
        Me.doctor_id.Location = New System.Drawing.Point(126, 33)
        Me.doctor_id.Name = "doctor_id"
        Me.doctor_id.Size = New System.Drawing.Size(57, 26)
        Me.doctor_id.TabIndex = 1
        '
        'doctor_name
        '
        Me.doctor_name.Location = New System.Drawing.Point(126, 73)
        Me.doctor_name.Name = "doctor_name"
        Me.doctor_name.Size = New System.Drawing.Size(325, 26)
        Me.doctor_name.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Doctor Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Type :"
        '
        'doctor_type
        '
        Me.doctor_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.doctor_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.doctor_type.FormattingEnabled = True
        Me.doctor_type.Items.AddRange(New Object() {"Under Dr.", "Referred By Dr.", "Surgeon Dr.", "Anaesthetist Dr."})
        Me.doctor_type.Location = New System.Drawing.Point(126, 113)
        Me.doctor_type.Name = "doctor_type"
        Me.doctor_type.Size = New System.Drawing.Size(325, 27)
        Me.doctor_type.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(182, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(274, 181)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(365, 181)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "&Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.Desktop
        Me.DataGridView1.Location = New System.Drawing.Point(1, 228)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(535, 150)
        Me.DataGridView1.TabIndex = 10
        '
        'Column1
        '
        Me.Column1.HeaderText = "Id"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "DR. Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 106
        '
        'Column3
        '
        Me.Column3.HeaderText = "Type"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 68
        '
        'DoctorDataSetBindingSource
        '
        Me.DoctorDataSetBindingSource.DataSource = Me.DoctorDataSet
        Me.DoctorDataSetBindingSource.Position = 0
        '
        'DoctorDataSet
        '
        Me.DoctorDataSet.DataSetName = "doctorDataSet"
        Me.DoctorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DoctorDataSetBindingSource1
        '
        Me.DoctorDataSetBindingSource1.DataSource = Me.DoctorDataSet
        Me.DoctorDataSetBindingSource1.Position = 0
        '
        'DoctorBindingSource
        '
        Me.DoctorBindingSource.DataMember = "doctor"
        Me.DoctorBindingSource.DataSource = Me.DoctorDataSet1
        '
        'DoctorDataSet1
        '
        Me.DoctorDataSet1.DataSetName = "doctorDataSet1"
        Me.DoctorDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DoctorTableAdapter
        '
        Me.DoctorTableAdapter.ClearBeforeFill = True
        '
        'DoctorDataSet2
        '
        Me.DoctorDataSet2.DataSetName = "doctorDataSet2"
        Me.DoctorDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DoctorBindingSource1
        '
        Me.DoctorBindingSource1.DataMember = "doctor"
        Me.DoctorBindingSource1.DataSource = Me.DoctorDataSet2
        '
        'DoctorTableAdapter1
        '
        Me.DoctorTableAdapter1.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(459, 181)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "&All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'doctor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 398)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.doctor_type)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.doctor_name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.doctor_id)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "doctor"
        Me.Text = "Doctor Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents doctor_id As System.Windows.Forms.TextBox
    Friend WithEvents doctor_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents doctor_type As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DoctorDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorDataSet As casepaper.doctorDataSet
    Friend WithEvents DoctorDataSetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorDataSet1 As casepaper.doctorDataSet1
    Friend WithEvents DoctorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorTableAdapter As casepaper.doctorDataSet1TableAdapters.doctorTableAdapter
    Friend WithEvents DoctorDataSet2 As casepaper.doctorDataSet2
    Friend WithEvents DoctorBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DoctorTableAdapter1 As casepaper.doctorDataSet2TableAdapters.doctorTableAdapter
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class

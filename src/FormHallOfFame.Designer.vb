<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHallOfFame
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Database1DataSet = New ProyekPemVis.Database1DataSet()
        Me.MsUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsUserTableAdapter = New ProyekPemVis.Database1DataSetTableAdapters.MsUserTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nama = New System.Windows.Forms.RadioButton()
        Me.money = New System.Windows.Forms.RadioButton()
        Me.ascending = New System.Windows.Forms.RadioButton()
        Me.descending = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(27, 49)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(244, 130)
        Me.DataGridView1.TabIndex = 0
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MsUserBindingSource
        '
        Me.MsUserBindingSource.DataMember = "MsUser"
        Me.MsUserBindingSource.DataSource = Me.Database1DataSet
        '
        'MsUserTableAdapter
        '
        Me.MsUserTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(71, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hall Of Fame"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(76, 199)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 261)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Searching by"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 322)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Order by"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.money)
        Me.GroupBox1.Controls.Add(Me.nama)
        Me.GroupBox1.Location = New System.Drawing.Point(99, 243)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 52)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.descending)
        Me.GroupBox2.Controls.Add(Me.ascending)
        Me.GroupBox2.Location = New System.Drawing.Point(99, 301)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(172, 52)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'nama
        '
        Me.nama.AutoSize = True
        Me.nama.Location = New System.Drawing.Point(13, 19)
        Me.nama.Name = "nama"
        Me.nama.Size = New System.Drawing.Size(53, 17)
        Me.nama.TabIndex = 0
        Me.nama.TabStop = True
        Me.nama.Text = "Name"
        Me.nama.UseVisualStyleBackColor = True
        '
        'money
        '
        Me.money.AutoSize = True
        Me.money.Location = New System.Drawing.Point(84, 19)
        Me.money.Name = "money"
        Me.money.Size = New System.Drawing.Size(57, 17)
        Me.money.TabIndex = 1
        Me.money.TabStop = True
        Me.money.Text = "Money"
        Me.money.UseVisualStyleBackColor = True
        '
        'ascending
        '
        Me.ascending.AutoSize = True
        Me.ascending.Location = New System.Drawing.Point(6, 21)
        Me.ascending.Name = "ascending"
        Me.ascending.Size = New System.Drawing.Size(75, 17)
        Me.ascending.TabIndex = 0
        Me.ascending.TabStop = True
        Me.ascending.Text = "Ascending"
        Me.ascending.UseVisualStyleBackColor = True
        '
        'descending
        '
        Me.descending.AutoSize = True
        Me.descending.Location = New System.Drawing.Point(84, 21)
        Me.descending.Name = "descending"
        Me.descending.Size = New System.Drawing.Size(82, 17)
        Me.descending.TabIndex = 1
        Me.descending.TabStop = True
        Me.descending.Text = "Descending"
        Me.descending.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(99, 377)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormHallOfFame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 428)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "FormHallOfFame"
        Me.Text = "FormHallOfFame"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Database1DataSet As ProyekPemVis.Database1DataSet
    Friend WithEvents MsUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsUserTableAdapter As ProyekPemVis.Database1DataSetTableAdapters.MsUserTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents money As System.Windows.Forms.RadioButton
    Friend WithEvents nama As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents descending As System.Windows.Forms.RadioButton
    Friend WithEvents ascending As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

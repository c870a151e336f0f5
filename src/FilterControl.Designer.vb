<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FilterControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.SchoolPartsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShortNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullNameOldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShortNameOldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParallelesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchoolPartsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParallelesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(186, 666)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Стр. подр."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 272)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Параллели"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CSPDataGridViewTextBoxColumn, Me.FullNameDataGridViewTextBoxColumn, Me.ShortNameDataGridViewTextBoxColumn, Me.FullNameOldDataGridViewTextBoxColumn, Me.ShortNameOldDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.SchoolPartsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 30)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(186, 242)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPDataGridViewTextBoxColumn, Me.ParTextDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.ParallelesBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 302)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 62
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(186, 364)
        Me.DataGridView2.TabIndex = 3
        '
        'CurDataSet
        '
        Me.CurDataSet.DataSetName = "CurDataSet"
        Me.CurDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SchoolPartsBindingSource
        '
        Me.SchoolPartsBindingSource.DataMember = "SchoolParts"
        Me.SchoolPartsBindingSource.DataSource = Me.CurDataSet
        '
        'CSPDataGridViewTextBoxColumn
        '
        Me.CSPDataGridViewTextBoxColumn.DataPropertyName = "CSP"
        Me.CSPDataGridViewTextBoxColumn.HeaderText = "CSP"
        Me.CSPDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CSPDataGridViewTextBoxColumn.Name = "CSPDataGridViewTextBoxColumn"
        Me.CSPDataGridViewTextBoxColumn.ReadOnly = True
        Me.CSPDataGridViewTextBoxColumn.Visible = False
        Me.CSPDataGridViewTextBoxColumn.Width = 150
        '
        'FullNameDataGridViewTextBoxColumn
        '
        Me.FullNameDataGridViewTextBoxColumn.DataPropertyName = "FullName"
        Me.FullNameDataGridViewTextBoxColumn.HeaderText = "FullName"
        Me.FullNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.FullNameDataGridViewTextBoxColumn.Name = "FullNameDataGridViewTextBoxColumn"
        Me.FullNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FullNameDataGridViewTextBoxColumn.Visible = False
        Me.FullNameDataGridViewTextBoxColumn.Width = 150
        '
        'ShortNameDataGridViewTextBoxColumn
        '
        Me.ShortNameDataGridViewTextBoxColumn.DataPropertyName = "ShortName"
        Me.ShortNameDataGridViewTextBoxColumn.HeaderText = "ShortName"
        Me.ShortNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ShortNameDataGridViewTextBoxColumn.Name = "ShortNameDataGridViewTextBoxColumn"
        Me.ShortNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShortNameDataGridViewTextBoxColumn.Width = 150
        '
        'FullNameOldDataGridViewTextBoxColumn
        '
        Me.FullNameOldDataGridViewTextBoxColumn.DataPropertyName = "FullNameOld"
        Me.FullNameOldDataGridViewTextBoxColumn.HeaderText = "FullNameOld"
        Me.FullNameOldDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.FullNameOldDataGridViewTextBoxColumn.Name = "FullNameOldDataGridViewTextBoxColumn"
        Me.FullNameOldDataGridViewTextBoxColumn.ReadOnly = True
        Me.FullNameOldDataGridViewTextBoxColumn.Visible = False
        Me.FullNameOldDataGridViewTextBoxColumn.Width = 150
        '
        'ShortNameOldDataGridViewTextBoxColumn
        '
        Me.ShortNameOldDataGridViewTextBoxColumn.DataPropertyName = "ShortNameOld"
        Me.ShortNameOldDataGridViewTextBoxColumn.HeaderText = "ShortNameOld"
        Me.ShortNameOldDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ShortNameOldDataGridViewTextBoxColumn.Name = "ShortNameOldDataGridViewTextBoxColumn"
        Me.ShortNameOldDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShortNameOldDataGridViewTextBoxColumn.Visible = False
        Me.ShortNameOldDataGridViewTextBoxColumn.Width = 150
        '
        'ParallelesBindingSource
        '
        Me.ParallelesBindingSource.DataMember = "Paralleles"
        Me.ParallelesBindingSource.DataSource = Me.CurDataSet
        '
        'CPDataGridViewTextBoxColumn
        '
        Me.CPDataGridViewTextBoxColumn.DataPropertyName = "CP"
        Me.CPDataGridViewTextBoxColumn.HeaderText = "CP"
        Me.CPDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CPDataGridViewTextBoxColumn.Name = "CPDataGridViewTextBoxColumn"
        Me.CPDataGridViewTextBoxColumn.ReadOnly = True
        Me.CPDataGridViewTextBoxColumn.Visible = False
        Me.CPDataGridViewTextBoxColumn.Width = 150
        '
        'ParTextDataGridViewTextBoxColumn
        '
        Me.ParTextDataGridViewTextBoxColumn.DataPropertyName = "ParText"
        Me.ParTextDataGridViewTextBoxColumn.HeaderText = "ParText"
        Me.ParTextDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ParTextDataGridViewTextBoxColumn.Name = "ParTextDataGridViewTextBoxColumn"
        Me.ParTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParTextDataGridViewTextBoxColumn.Width = 150
        '
        'FilterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FilterControl"
        Me.Size = New System.Drawing.Size(186, 666)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchoolPartsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParallelesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents CSPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FullNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ShortNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FullNameOldDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ShortNameOldDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SchoolPartsBindingSource As BindingSource
    Friend WithEvents CurDataSet As CurDataSet
    Friend WithEvents CPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParTextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParallelesBindingSource As BindingSource
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintCurricula
    Inherits System.Windows.Forms.Form

    'Форма переопределяет метод Dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CurriculaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintingDataSet = New AssistantPro.PrintingDataSet()
        Me.CurriculaFinanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartOfCurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PartOfCurriculaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubjectNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLDPartOfCurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PRTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OLDPRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubjectsPropertiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CurriculaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurriculaFinanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartOfCurriculaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubjectsPropertiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CurriculaBindingSource
        '
        Me.CurriculaBindingSource.DataMember = "Curricula"
        Me.CurriculaBindingSource.DataSource = Me.PrintingDataSet
        '
        'PrintingDataSet
        '
        Me.PrintingDataSet.DataSetName = "PrintingDataSet"
        Me.PrintingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CurriculaFinanceBindingSource
        '
        Me.CurriculaFinanceBindingSource.DataMember = "CurriculaFinance"
        Me.CurriculaFinanceBindingSource.DataSource = Me.PrintingDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.DocumentMapWidth = 89
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CurriculaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "AssistantPro.PrintCurricula.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(746, 566)
        Me.ReportViewer1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1520, 607)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(760, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Свойства предметов"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(0, 567)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(760, 40)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Обновить учебный план"
        Me.Button1.UseVisualStyleBackColor = True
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPDataGridViewTextBoxColumn, Me.PartOfCurDataGridViewTextBoxColumn, Me.SubjectNameDataGridViewTextBoxColumn, Me.OLDPartOfCurDataGridViewTextBoxColumn, Me.PRDataGridViewTextBoxColumn, Me.OLDPRDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.SubjectsPropertiesBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 30)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(760, 537)
        Me.DataGridView1.TabIndex = 3
        '
        'CPDataGridViewTextBoxColumn
        '
        Me.CPDataGridViewTextBoxColumn.DataPropertyName = "CP"
        Me.CPDataGridViewTextBoxColumn.HeaderText = "CP"
        Me.CPDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CPDataGridViewTextBoxColumn.Name = "CPDataGridViewTextBoxColumn"
        Me.CPDataGridViewTextBoxColumn.Visible = False
        Me.CPDataGridViewTextBoxColumn.Width = 150
        '
        'PartOfCurDataGridViewTextBoxColumn
        '
        Me.PartOfCurDataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.PartOfCurDataGridViewTextBoxColumn.DataPropertyName = "PartOfCur"
        Me.PartOfCurDataGridViewTextBoxColumn.DataSource = Me.PartOfCurriculaBindingSource
        Me.PartOfCurDataGridViewTextBoxColumn.DisplayMember = "PartOfCurText"
        Me.PartOfCurDataGridViewTextBoxColumn.HeaderText = "Раздел уч.плана"
        Me.PartOfCurDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.PartOfCurDataGridViewTextBoxColumn.Name = "PartOfCurDataGridViewTextBoxColumn"
        Me.PartOfCurDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PartOfCurDataGridViewTextBoxColumn.ValueMember = "PartOfCur"
        Me.PartOfCurDataGridViewTextBoxColumn.Width = 150
        '
        'PartOfCurriculaBindingSource
        '
        Me.PartOfCurriculaBindingSource.DataMember = "PartOfCurricula"
        Me.PartOfCurriculaBindingSource.DataSource = Me.PrintingDataSet
        '
        'SubjectNameDataGridViewTextBoxColumn
        '
        Me.SubjectNameDataGridViewTextBoxColumn.DataPropertyName = "SubjectName"
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SubjectNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SubjectNameDataGridViewTextBoxColumn.HeaderText = "Предмет"
        Me.SubjectNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SubjectNameDataGridViewTextBoxColumn.Name = "SubjectNameDataGridViewTextBoxColumn"
        Me.SubjectNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SubjectNameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SubjectNameDataGridViewTextBoxColumn.Width = 150
        '
        'OLDPartOfCurDataGridViewTextBoxColumn
        '
        Me.OLDPartOfCurDataGridViewTextBoxColumn.DataPropertyName = "OLDPartOfCur"
        Me.OLDPartOfCurDataGridViewTextBoxColumn.HeaderText = "OLDPartOfCur"
        Me.OLDPartOfCurDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLDPartOfCurDataGridViewTextBoxColumn.Name = "OLDPartOfCurDataGridViewTextBoxColumn"
        Me.OLDPartOfCurDataGridViewTextBoxColumn.Visible = False
        Me.OLDPartOfCurDataGridViewTextBoxColumn.Width = 150
        '
        'PRDataGridViewTextBoxColumn
        '
        Me.PRDataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.PRDataGridViewTextBoxColumn.DataPropertyName = "PR"
        Me.PRDataGridViewTextBoxColumn.DataSource = Me.PRTableBindingSource
        Me.PRDataGridViewTextBoxColumn.DisplayMember = "PRName"
        Me.PRDataGridViewTextBoxColumn.HeaderText = "Предметная область"
        Me.PRDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.PRDataGridViewTextBoxColumn.Name = "PRDataGridViewTextBoxColumn"
        Me.PRDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRDataGridViewTextBoxColumn.ValueMember = "PR"
        Me.PRDataGridViewTextBoxColumn.Width = 150
        '
        'PRTableBindingSource
        '
        Me.PRTableBindingSource.DataMember = "PRTable"
        Me.PRTableBindingSource.DataSource = Me.PrintingDataSet
        '
        'OLDPRDataGridViewTextBoxColumn
        '
        Me.OLDPRDataGridViewTextBoxColumn.DataPropertyName = "OLDPR"
        Me.OLDPRDataGridViewTextBoxColumn.HeaderText = "OLDPR"
        Me.OLDPRDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLDPRDataGridViewTextBoxColumn.Name = "OLDPRDataGridViewTextBoxColumn"
        Me.OLDPRDataGridViewTextBoxColumn.Visible = False
        Me.OLDPRDataGridViewTextBoxColumn.Width = 150
        '
        'SubjectsPropertiesBindingSource
        '
        Me.SubjectsPropertiesBindingSource.DataMember = "SubjectsProperties"
        Me.SubjectsPropertiesBindingSource.DataSource = Me.PrintingDataSet
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(760, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.TabControl1, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(760, 607)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 572)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Стандартный учебный план"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer2)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(752, 572)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Расчет количества часов к тарификации"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.CurriculaFinanceBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "AssistantPro.PrintCurFin.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(746, 566)
        Me.ReportViewer2.TabIndex = 0
        '
        'PrintCurricula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1520, 607)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "PrintCurricula"
        Me.Text = "PrintCurricula"
        CType(Me.CurriculaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurriculaFinanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartOfCurriculaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubjectsPropertiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CurriculaBindingSource As BindingSource
    Friend WithEvents PrintingDataSet As PrintingDataSet
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents SubjectsPropertiesBindingSource As BindingSource
    Friend WithEvents PartOfCurriculaBindingSource As BindingSource
    Friend WithEvents PRTableBindingSource As BindingSource
    Friend WithEvents CPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PartOfCurDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents SubjectNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OLDPartOfCurDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PRDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents OLDPRDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CurriculaFinanceBindingSource As BindingSource
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetDefaultCur
    Inherits System.Windows.Forms.Form

    'Форма (Form) переопределяет метод Dispose для очистки списка компонентов.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetDefaultCur))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SubjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllLists = New AssistantPro.AllLists()
        Me.PR1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PR1SubjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.PR5 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PR5SubjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PR10 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PR10SubjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.U = New System.Windows.Forms.DataGridViewImageColumn()
        Me.D = New System.Windows.Forms.DataGridViewImageColumn()
        Me.KL1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KL11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLD11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsNewSubjectDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OLDPriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefaultCurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR1SubjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR5SubjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR10SubjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultCurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1146, 560)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(170, 520)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(676, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Добавить предмет"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(846, 520)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(300, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Сохранить и закрыть"
        Me.Button2.UseVisualStyleBackColor = True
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPDataGridViewTextBoxColumn, Me.PR1, Me.PR5, Me.PR10, Me.U, Me.D, Me.KL1DataGridViewTextBoxColumn, Me.KL2DataGridViewTextBoxColumn, Me.KL3DataGridViewTextBoxColumn, Me.KL4DataGridViewTextBoxColumn, Me.KL5DataGridViewTextBoxColumn, Me.KL6DataGridViewTextBoxColumn, Me.KL7DataGridViewTextBoxColumn, Me.KL8DataGridViewTextBoxColumn, Me.KL9DataGridViewTextBoxColumn, Me.KL10DataGridViewTextBoxColumn, Me.KL11DataGridViewTextBoxColumn, Me.PriDataGridViewTextBoxColumn, Me.OLD1DataGridViewTextBoxColumn, Me.OLD2DataGridViewTextBoxColumn, Me.OLD3DataGridViewTextBoxColumn, Me.OLD4DataGridViewTextBoxColumn, Me.OLD5DataGridViewTextBoxColumn, Me.OLD6DataGridViewTextBoxColumn, Me.OLD7DataGridViewTextBoxColumn, Me.OLD8DataGridViewTextBoxColumn, Me.OLD9DataGridViewTextBoxColumn, Me.OLD10DataGridViewTextBoxColumn, Me.OLD11DataGridViewTextBoxColumn, Me.IsNewSubjectDataGridViewTextBoxColumn, Me.OLDPriDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView1, 3)
        Me.DataGridView1.DataSource = Me.DefaultCurBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.Size = New System.Drawing.Size(1146, 520)
        Me.DataGridView1.TabIndex = 2
        '
        'CPDataGridViewTextBoxColumn
        '
        Me.CPDataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.CPDataGridViewTextBoxColumn.DataPropertyName = "CP"
        Me.CPDataGridViewTextBoxColumn.DataSource = Me.SubjectsBindingSource
        Me.CPDataGridViewTextBoxColumn.DisplayMember = "SubjectName"
        Me.CPDataGridViewTextBoxColumn.HeaderText = "CP"
        Me.CPDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CPDataGridViewTextBoxColumn.Name = "CPDataGridViewTextBoxColumn"
        Me.CPDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CPDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CPDataGridViewTextBoxColumn.ValueMember = "CP"
        Me.CPDataGridViewTextBoxColumn.Width = 150
        '
        'SubjectsBindingSource
        '
        Me.SubjectsBindingSource.DataMember = "Subjects"
        Me.SubjectsBindingSource.DataSource = Me.AllLists
        '
        'AllLists
        '
        Me.AllLists.DataSetName = "AllLists"
        Me.AllLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PR1
        '
        Me.PR1.CellTemplate = New AssistantPro.ComboValueCell()
        Me.PR1.DataPropertyName = "PR1"
        Me.PR1.DataSource = Me.PR1SubjectBindingSource
        Me.PR1.DisplayMember = "PR1Name"
        Me.PR1.HeaderText = "PR1"
        Me.PR1.MinimumWidth = 8
        Me.PR1.Name = "PR1"
        Me.PR1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PR1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PR1.ValueMember = "PR1"
        Me.PR1.Width = 150
        '
        'PR1SubjectBindingSource
        '
        Me.PR1SubjectBindingSource.DataMember = "PR1Subject"
        Me.PR1SubjectBindingSource.DataSource = Me.CurDataSet
        '
        'CurDataSet
        '
        Me.CurDataSet.DataSetName = "CurDataSet"
        Me.CurDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PR5
        '
        Me.PR5.CellTemplate = New AssistantPro.ComboValueCell()
        Me.PR5.DataPropertyName = "PR5"
        Me.PR5.DataSource = Me.PR5SubjectBindingSource
        Me.PR5.DisplayMember = "PR5Name"
        Me.PR5.HeaderText = "PR5"
        Me.PR5.MinimumWidth = 8
        Me.PR5.Name = "PR5"
        Me.PR5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PR5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PR5.ValueMember = "PR5"
        Me.PR5.Width = 150
        '
        'PR5SubjectBindingSource
        '
        Me.PR5SubjectBindingSource.DataMember = "PR5Subject"
        Me.PR5SubjectBindingSource.DataSource = Me.CurDataSet
        '
        'PR10
        '
        Me.PR10.CellTemplate = New AssistantPro.ComboValueCell()
        Me.PR10.DataPropertyName = "PR10"
        Me.PR10.DataSource = Me.PR10SubjectBindingSource
        Me.PR10.DisplayMember = "PR10Name"
        Me.PR10.HeaderText = "PR10"
        Me.PR10.MinimumWidth = 8
        Me.PR10.Name = "PR10"
        Me.PR10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PR10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PR10.ValueMember = "PR10"
        Me.PR10.Width = 150
        '
        'PR10SubjectBindingSource
        '
        Me.PR10SubjectBindingSource.DataMember = "PR10Subject"
        Me.PR10SubjectBindingSource.DataSource = Me.CurDataSet
        '
        'U
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.NullValue = CType(resources.GetObject("DataGridViewCellStyle2.NullValue"), Object)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.U.DefaultCellStyle = DataGridViewCellStyle2
        Me.U.HeaderText = "."
        Me.U.Image = My.Resources.Resources.PU1
        Me.U.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.U.MinimumWidth = 8
        Me.U.Name = "U"
        Me.U.ReadOnly = True
        Me.U.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.U.Width = 150
        '
        'D
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.NullValue = CType(resources.GetObject("DataGridViewCellStyle3.NullValue"), Object)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.D.DefaultCellStyle = DataGridViewCellStyle3
        Me.D.HeaderText = "."
        Me.D.Image = My.Resources.Resources.PD1
        Me.D.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.D.MinimumWidth = 8
        Me.D.Name = "D"
        Me.D.ReadOnly = True
        Me.D.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.D.Width = 150
        '
        'KL1DataGridViewTextBoxColumn
        '
        Me.KL1DataGridViewTextBoxColumn.DataPropertyName = "KL1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Olive
        Me.KL1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.KL1DataGridViewTextBoxColumn.HeaderText = "KL1"
        Me.KL1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL1DataGridViewTextBoxColumn.Name = "KL1DataGridViewTextBoxColumn"
        Me.KL1DataGridViewTextBoxColumn.Width = 150
        '
        'KL2DataGridViewTextBoxColumn
        '
        Me.KL2DataGridViewTextBoxColumn.DataPropertyName = "KL2"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Olive
        Me.KL2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.KL2DataGridViewTextBoxColumn.HeaderText = "KL2"
        Me.KL2DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL2DataGridViewTextBoxColumn.Name = "KL2DataGridViewTextBoxColumn"
        Me.KL2DataGridViewTextBoxColumn.Width = 150
        '
        'KL3DataGridViewTextBoxColumn
        '
        Me.KL3DataGridViewTextBoxColumn.DataPropertyName = "KL3"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Olive
        Me.KL3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.KL3DataGridViewTextBoxColumn.HeaderText = "KL3"
        Me.KL3DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL3DataGridViewTextBoxColumn.Name = "KL3DataGridViewTextBoxColumn"
        Me.KL3DataGridViewTextBoxColumn.Width = 150
        '
        'KL4DataGridViewTextBoxColumn
        '
        Me.KL4DataGridViewTextBoxColumn.DataPropertyName = "KL4"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Olive
        Me.KL4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.KL4DataGridViewTextBoxColumn.HeaderText = "KL4"
        Me.KL4DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL4DataGridViewTextBoxColumn.Name = "KL4DataGridViewTextBoxColumn"
        Me.KL4DataGridViewTextBoxColumn.Width = 150
        '
        'KL5DataGridViewTextBoxColumn
        '
        Me.KL5DataGridViewTextBoxColumn.DataPropertyName = "KL5"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.KL5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.KL5DataGridViewTextBoxColumn.HeaderText = "KL5"
        Me.KL5DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL5DataGridViewTextBoxColumn.Name = "KL5DataGridViewTextBoxColumn"
        Me.KL5DataGridViewTextBoxColumn.Width = 150
        '
        'KL6DataGridViewTextBoxColumn
        '
        Me.KL6DataGridViewTextBoxColumn.DataPropertyName = "KL6"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.KL6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.KL6DataGridViewTextBoxColumn.HeaderText = "KL6"
        Me.KL6DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL6DataGridViewTextBoxColumn.Name = "KL6DataGridViewTextBoxColumn"
        Me.KL6DataGridViewTextBoxColumn.Width = 150
        '
        'KL7DataGridViewTextBoxColumn
        '
        Me.KL7DataGridViewTextBoxColumn.DataPropertyName = "KL7"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.KL7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.KL7DataGridViewTextBoxColumn.HeaderText = "KL7"
        Me.KL7DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL7DataGridViewTextBoxColumn.Name = "KL7DataGridViewTextBoxColumn"
        Me.KL7DataGridViewTextBoxColumn.Width = 150
        '
        'KL8DataGridViewTextBoxColumn
        '
        Me.KL8DataGridViewTextBoxColumn.DataPropertyName = "KL8"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.KL8DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.KL8DataGridViewTextBoxColumn.HeaderText = "KL8"
        Me.KL8DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL8DataGridViewTextBoxColumn.Name = "KL8DataGridViewTextBoxColumn"
        Me.KL8DataGridViewTextBoxColumn.Width = 150
        '
        'KL9DataGridViewTextBoxColumn
        '
        Me.KL9DataGridViewTextBoxColumn.DataPropertyName = "KL9"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.KL9DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.KL9DataGridViewTextBoxColumn.HeaderText = "KL9"
        Me.KL9DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL9DataGridViewTextBoxColumn.Name = "KL9DataGridViewTextBoxColumn"
        Me.KL9DataGridViewTextBoxColumn.Width = 150
        '
        'KL10DataGridViewTextBoxColumn
        '
        Me.KL10DataGridViewTextBoxColumn.DataPropertyName = "KL10"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        Me.KL10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.KL10DataGridViewTextBoxColumn.HeaderText = "KL10"
        Me.KL10DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL10DataGridViewTextBoxColumn.Name = "KL10DataGridViewTextBoxColumn"
        Me.KL10DataGridViewTextBoxColumn.Width = 150
        '
        'KL11DataGridViewTextBoxColumn
        '
        Me.KL11DataGridViewTextBoxColumn.DataPropertyName = "KL11"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        Me.KL11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.KL11DataGridViewTextBoxColumn.HeaderText = "KL11"
        Me.KL11DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.KL11DataGridViewTextBoxColumn.Name = "KL11DataGridViewTextBoxColumn"
        Me.KL11DataGridViewTextBoxColumn.Width = 150
        '
        'PriDataGridViewTextBoxColumn
        '
        Me.PriDataGridViewTextBoxColumn.DataPropertyName = "Pri"
        Me.PriDataGridViewTextBoxColumn.HeaderText = "Pri"
        Me.PriDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.PriDataGridViewTextBoxColumn.Name = "PriDataGridViewTextBoxColumn"
        Me.PriDataGridViewTextBoxColumn.Width = 150
        '
        'OLD1DataGridViewTextBoxColumn
        '
        Me.OLD1DataGridViewTextBoxColumn.DataPropertyName = "OLD1"
        Me.OLD1DataGridViewTextBoxColumn.HeaderText = "OLD1"
        Me.OLD1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD1DataGridViewTextBoxColumn.Name = "OLD1DataGridViewTextBoxColumn"
        Me.OLD1DataGridViewTextBoxColumn.Width = 150
        '
        'OLD2DataGridViewTextBoxColumn
        '
        Me.OLD2DataGridViewTextBoxColumn.DataPropertyName = "OLD2"
        Me.OLD2DataGridViewTextBoxColumn.HeaderText = "OLD2"
        Me.OLD2DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD2DataGridViewTextBoxColumn.Name = "OLD2DataGridViewTextBoxColumn"
        Me.OLD2DataGridViewTextBoxColumn.Width = 150
        '
        'OLD3DataGridViewTextBoxColumn
        '
        Me.OLD3DataGridViewTextBoxColumn.DataPropertyName = "OLD3"
        Me.OLD3DataGridViewTextBoxColumn.HeaderText = "OLD3"
        Me.OLD3DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD3DataGridViewTextBoxColumn.Name = "OLD3DataGridViewTextBoxColumn"
        Me.OLD3DataGridViewTextBoxColumn.Width = 150
        '
        'OLD4DataGridViewTextBoxColumn
        '
        Me.OLD4DataGridViewTextBoxColumn.DataPropertyName = "OLD4"
        Me.OLD4DataGridViewTextBoxColumn.HeaderText = "OLD4"
        Me.OLD4DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD4DataGridViewTextBoxColumn.Name = "OLD4DataGridViewTextBoxColumn"
        Me.OLD4DataGridViewTextBoxColumn.Width = 150
        '
        'OLD5DataGridViewTextBoxColumn
        '
        Me.OLD5DataGridViewTextBoxColumn.DataPropertyName = "OLD5"
        Me.OLD5DataGridViewTextBoxColumn.HeaderText = "OLD5"
        Me.OLD5DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD5DataGridViewTextBoxColumn.Name = "OLD5DataGridViewTextBoxColumn"
        Me.OLD5DataGridViewTextBoxColumn.Width = 150
        '
        'OLD6DataGridViewTextBoxColumn
        '
        Me.OLD6DataGridViewTextBoxColumn.DataPropertyName = "OLD6"
        Me.OLD6DataGridViewTextBoxColumn.HeaderText = "OLD6"
        Me.OLD6DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD6DataGridViewTextBoxColumn.Name = "OLD6DataGridViewTextBoxColumn"
        Me.OLD6DataGridViewTextBoxColumn.Width = 150
        '
        'OLD7DataGridViewTextBoxColumn
        '
        Me.OLD7DataGridViewTextBoxColumn.DataPropertyName = "OLD7"
        Me.OLD7DataGridViewTextBoxColumn.HeaderText = "OLD7"
        Me.OLD7DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD7DataGridViewTextBoxColumn.Name = "OLD7DataGridViewTextBoxColumn"
        Me.OLD7DataGridViewTextBoxColumn.Width = 150
        '
        'OLD8DataGridViewTextBoxColumn
        '
        Me.OLD8DataGridViewTextBoxColumn.DataPropertyName = "OLD8"
        Me.OLD8DataGridViewTextBoxColumn.HeaderText = "OLD8"
        Me.OLD8DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD8DataGridViewTextBoxColumn.Name = "OLD8DataGridViewTextBoxColumn"
        Me.OLD8DataGridViewTextBoxColumn.Width = 150
        '
        'OLD9DataGridViewTextBoxColumn
        '
        Me.OLD9DataGridViewTextBoxColumn.DataPropertyName = "OLD9"
        Me.OLD9DataGridViewTextBoxColumn.HeaderText = "OLD9"
        Me.OLD9DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD9DataGridViewTextBoxColumn.Name = "OLD9DataGridViewTextBoxColumn"
        Me.OLD9DataGridViewTextBoxColumn.Width = 150
        '
        'OLD10DataGridViewTextBoxColumn
        '
        Me.OLD10DataGridViewTextBoxColumn.DataPropertyName = "OLD10"
        Me.OLD10DataGridViewTextBoxColumn.HeaderText = "OLD10"
        Me.OLD10DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD10DataGridViewTextBoxColumn.Name = "OLD10DataGridViewTextBoxColumn"
        Me.OLD10DataGridViewTextBoxColumn.Width = 150
        '
        'OLD11DataGridViewTextBoxColumn
        '
        Me.OLD11DataGridViewTextBoxColumn.DataPropertyName = "OLD11"
        Me.OLD11DataGridViewTextBoxColumn.HeaderText = "OLD11"
        Me.OLD11DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLD11DataGridViewTextBoxColumn.Name = "OLD11DataGridViewTextBoxColumn"
        Me.OLD11DataGridViewTextBoxColumn.Width = 150
        '
        'IsNewSubjectDataGridViewTextBoxColumn
        '
        Me.IsNewSubjectDataGridViewTextBoxColumn.DataPropertyName = "IsNewSubject"
        Me.IsNewSubjectDataGridViewTextBoxColumn.HeaderText = "IsNewSubject"
        Me.IsNewSubjectDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.IsNewSubjectDataGridViewTextBoxColumn.Name = "IsNewSubjectDataGridViewTextBoxColumn"
        Me.IsNewSubjectDataGridViewTextBoxColumn.Width = 150
        '
        'OLDPriDataGridViewTextBoxColumn
        '
        Me.OLDPriDataGridViewTextBoxColumn.DataPropertyName = "OLDPri"
        Me.OLDPriDataGridViewTextBoxColumn.HeaderText = "OLDPri"
        Me.OLDPriDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OLDPriDataGridViewTextBoxColumn.Name = "OLDPriDataGridViewTextBoxColumn"
        Me.OLDPriDataGridViewTextBoxColumn.Width = 150
        '
        'DefaultCurBindingSource
        '
        Me.DefaultCurBindingSource.DataMember = "DefaultCur"
        Me.DefaultCurBindingSource.DataSource = Me.CurDataSet
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(0, 520)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 40)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Отменить"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SetDefaultCur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SetDefaultCur"
        Me.Text = "Настройка предложений к учебному плану по умолчанию"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR1SubjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR5SubjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR10SubjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultCurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DefaultCurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurDataSet As AssistantPro.CurDataSet
    Friend WithEvents SubjectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AllLists As AssistantPro.AllLists
    Friend WithEvents PR1SubjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PR5SubjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PR10SubjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PR1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PR5 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PR10 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents U As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents D As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents KL1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KL11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsNewSubjectDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLDPriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchoolGroupsForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridView3 = New AssistantPro.BoundDataGridView()
        Me.CGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NickDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.InterfaceFlagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.CSPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SPForSGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NC1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CT1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ListOfTeachersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchoolGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.InterfaceFlag1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FilterControl1 = New AssistantPro.FilterControl()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPForSGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListOfTeachersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchoolGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterfaceFlag1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FilterControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1355, 615)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CGDataGridViewTextBoxColumn, Me.P, Me.CY, Me.GNDataGridViewTextBoxColumn, Me.NickDataGridViewTextBoxColumn, Me.TOGDataGridViewTextBoxColumn, Me.CSPDataGridViewTextBoxColumn1, Me.NC, Me.NC1, Me.NC2, Me.CT1})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView3, 2)
        Me.DataGridView3.DataSource = Me.SchoolGroupsBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(170, 30)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersWidth = 20
        Me.DataGridView3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView3.RowTemplate.Height = 20
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView3.Size = New System.Drawing.Size(1185, 545)
        Me.DataGridView3.TabIndex = 4
        '
        'CGDataGridViewTextBoxColumn
        '
        Me.CGDataGridViewTextBoxColumn.DataPropertyName = "CG"
        Me.CGDataGridViewTextBoxColumn.HeaderText = "CG"
        Me.CGDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CGDataGridViewTextBoxColumn.Name = "CGDataGridViewTextBoxColumn"
        Me.CGDataGridViewTextBoxColumn.Visible = False
        Me.CGDataGridViewTextBoxColumn.Width = 150
        '
        'P
        '
        Me.P.DataPropertyName = "P"
        Me.P.HeaderText = "P"
        Me.P.MinimumWidth = 8
        Me.P.Name = "P"
        Me.P.Visible = False
        Me.P.Width = 150
        '
        'CY
        '
        Me.CY.DataPropertyName = "CY"
        Me.CY.HeaderText = "CY"
        Me.CY.MinimumWidth = 8
        Me.CY.Name = "CY"
        Me.CY.Visible = False
        Me.CY.Width = 150
        '
        'GNDataGridViewTextBoxColumn
        '
        Me.GNDataGridViewTextBoxColumn.DataPropertyName = "GN"
        Me.GNDataGridViewTextBoxColumn.HeaderText = "Класс"
        Me.GNDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.GNDataGridViewTextBoxColumn.Name = "GNDataGridViewTextBoxColumn"
        Me.GNDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.GNDataGridViewTextBoxColumn.Width = 150
        '
        'NickDataGridViewTextBoxColumn
        '
        Me.NickDataGridViewTextBoxColumn.DataPropertyName = "Nick"
        Me.NickDataGridViewTextBoxColumn.HeaderText = "Примечание"
        Me.NickDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.NickDataGridViewTextBoxColumn.Name = "NickDataGridViewTextBoxColumn"
        Me.NickDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NickDataGridViewTextBoxColumn.Width = 150
        '
        'TOGDataGridViewTextBoxColumn
        '
        Me.TOGDataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.TOGDataGridViewTextBoxColumn.DataPropertyName = "TOG"
        Me.TOGDataGridViewTextBoxColumn.DataSource = Me.InterfaceFlagBindingSource
        Me.TOGDataGridViewTextBoxColumn.DisplayMember = "ValueText"
        Me.TOGDataGridViewTextBoxColumn.HeaderText = "Тип плана"
        Me.TOGDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.TOGDataGridViewTextBoxColumn.Name = "TOGDataGridViewTextBoxColumn"
        Me.TOGDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TOGDataGridViewTextBoxColumn.ValueMember = "CodeValue"
        Me.TOGDataGridViewTextBoxColumn.Width = 150
        '
        'InterfaceFlagBindingSource
        '
        Me.InterfaceFlagBindingSource.DataMember = "InterfaceFlag"
        Me.InterfaceFlagBindingSource.DataSource = Me.CurDataSet
        '
        'CurDataSet
        '
        Me.CurDataSet.DataSetName = "CurDataSet"
        Me.CurDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CSPDataGridViewTextBoxColumn1
        '
        Me.CSPDataGridViewTextBoxColumn1.CellTemplate = New AssistantPro.ComboValueCell()
        Me.CSPDataGridViewTextBoxColumn1.DataPropertyName = "CSP"
        Me.CSPDataGridViewTextBoxColumn1.DataSource = Me.SPForSGBindingSource
        Me.CSPDataGridViewTextBoxColumn1.DisplayMember = "ShortName"
        Me.CSPDataGridViewTextBoxColumn1.HeaderText = "Структурное подразделение"
        Me.CSPDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.CSPDataGridViewTextBoxColumn1.Name = "CSPDataGridViewTextBoxColumn1"
        Me.CSPDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CSPDataGridViewTextBoxColumn1.ValueMember = "CSP"
        Me.CSPDataGridViewTextBoxColumn1.Width = 150
        '
        'SPForSGBindingSource
        '
        Me.SPForSGBindingSource.DataMember = "SPForSG"
        Me.SPForSGBindingSource.DataSource = Me.CurDataSet
        '
        'NC
        '
        Me.NC.DataPropertyName = "NC"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NC.DefaultCellStyle = DataGridViewCellStyle5
        Me.NC.HeaderText = "Детей всего"
        Me.NC.MinimumWidth = 8
        Me.NC.Name = "NC"
        Me.NC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NC.Width = 150
        '
        'NC1
        '
        Me.NC1.DataPropertyName = "NC1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NC1.DefaultCellStyle = DataGridViewCellStyle6
        Me.NC1.HeaderText = "Инв. k=2"
        Me.NC1.MinimumWidth = 8
        Me.NC1.Name = "NC1"
        Me.NC1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NC1.Width = 150
        '
        'NC2
        '
        Me.NC2.DataPropertyName = "NC2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NC2.DefaultCellStyle = DataGridViewCellStyle7
        Me.NC2.HeaderText = "Инв. k=3"
        Me.NC2.MinimumWidth = 8
        Me.NC2.Name = "NC2"
        Me.NC2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NC2.Width = 150
        '
        'CT1
        '
        Me.CT1.CellTemplate = New AssistantPro.ComboValueCell()
        Me.CT1.DataPropertyName = "CT1"
        Me.CT1.DataSource = Me.ListOfTeachersBindingSource
        Me.CT1.DisplayMember = "FIO"
        Me.CT1.HeaderText = "Классный"
        Me.CT1.MinimumWidth = 8
        Me.CT1.Name = "CT1"
        Me.CT1.ValueMember = "CT1"
        Me.CT1.Width = 150
        '
        'ListOfTeachersBindingSource
        '
        Me.ListOfTeachersBindingSource.DataMember = "ListOfTeachers"
        Me.ListOfTeachersBindingSource.DataSource = Me.CurDataSet
        '
        'SchoolGroupsBindingSource
        '
        Me.SchoolGroupsBindingSource.DataMember = "SchoolGroups"
        Me.SchoolGroupsBindingSource.DataSource = Me.CurDataSet
        '
        'ComboBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ComboBox1, 2)
        Me.ComboBox1.DataSource = Me.InterfaceFlag1BindingSource
        Me.ComboBox1.DisplayMember = "ValueText"
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(170, 0)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(1185, 30)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.ValueMember = "CodeValue"
        '
        'InterfaceFlag1BindingSource
        '
        Me.InterfaceFlag1BindingSource.DataMember = "InterfaceFlag1"
        Me.InterfaceFlag1BindingSource.DataSource = Me.CurDataSet
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(1055, 575)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(300, 40)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Сохранить и закрыть"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FilterControl1
        '
        Me.FilterControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterControl1.Location = New System.Drawing.Point(0, 0)
        Me.FilterControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.FilterControl1.Name = "FilterControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.FilterControl1, 2)
        Me.FilterControl1.Size = New System.Drawing.Size(170, 575)
        Me.FilterControl1.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(0, 575)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 40)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Отменить"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SchoolGroupsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1355, 615)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SchoolGroupsForm"
        Me.Text = "SchoolGroupsForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPForSGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListOfTeachersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchoolGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterfaceFlag1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As Global.System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CurDataSet As CurDataSet
    Friend WithEvents SchoolGroupsBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents InterfaceFlagBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents SPForSGBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox1 As Global.System.Windows.Forms.ComboBox
    Friend WithEvents InterfaceFlag1BindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents ListOfTeachersBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As Global.System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As AssistantPro.BoundDataGridView
    Friend WithEvents CGDataGridViewTextBoxColumn As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CY As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GNDataGridViewTextBoxColumn As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NickDataGridViewTextBoxColumn As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOGDataGridViewTextBoxColumn As Global.System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CSPDataGridViewTextBoxColumn1 As Global.System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NC As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NC1 As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NC2 As Global.System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CT1 As Global.System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FilterControl1 As AssistantPro.FilterControl
    Friend WithEvents Button2 As Global.System.Windows.Forms.Button
End Class

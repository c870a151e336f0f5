<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SetTeachers
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms.
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CPSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupsDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeSheetTeacher1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.DataGridView2 = New AssistantPro.BoundDataGridView()
        Me.CPSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CT1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FIODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeSheetTeacher1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1059, 669)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(0, 629)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Отменить"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(758, 629)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(301, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Сохранить и закрыть"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(464, 629)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(294, 40)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Добавить учителя"
        Me.Button3.UseVisualStyleBackColor = True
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPSDataGridViewTextBoxColumn, Me.GroupsDescriptionDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView1, 2)
        Me.DataGridView1.DataSource = Me.TimeSheetTeacher1BindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(464, 629)
        Me.DataGridView1.TabIndex = 2
        '
        'CPSDataGridViewTextBoxColumn
        '
        Me.CPSDataGridViewTextBoxColumn.DataPropertyName = "CPS"
        Me.CPSDataGridViewTextBoxColumn.HeaderText = "CPS"
        Me.CPSDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CPSDataGridViewTextBoxColumn.Name = "CPSDataGridViewTextBoxColumn"
        Me.CPSDataGridViewTextBoxColumn.ReadOnly = True
        Me.CPSDataGridViewTextBoxColumn.Width = 150
        '
        'GroupsDescriptionDataGridViewTextBoxColumn
        '
        Me.GroupsDescriptionDataGridViewTextBoxColumn.DataPropertyName = "GroupsDescription"
        Me.GroupsDescriptionDataGridViewTextBoxColumn.HeaderText = "GroupsDescription"
        Me.GroupsDescriptionDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.GroupsDescriptionDataGridViewTextBoxColumn.Name = "GroupsDescriptionDataGridViewTextBoxColumn"
        Me.GroupsDescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.GroupsDescriptionDataGridViewTextBoxColumn.Width = 150
        '
        'TimeSheetTeacher1BindingSource
        '
        Me.TimeSheetTeacher1BindingSource.DataMember = "TimeSheetTeacher1"
        Me.TimeSheetTeacher1BindingSource.DataSource = Me.CurDataSet
        '
        'CurDataSet
        '
        Me.CurDataSet.DataSetName = "CurDataSet"
        Me.CurDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPSDataGridViewTextBoxColumn1, Me.CT1DataGridViewTextBoxColumn, Me.FIODataGridViewTextBoxColumn, Me.DayOnDataGridViewTextBoxColumn, Me.DayOffDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView2, 2)
        Me.DataGridView2.DataSource = Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(464, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersWidth = 20
        Me.DataGridView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(595, 629)
        Me.DataGridView2.TabIndex = 3
        '
        'CPSDataGridViewTextBoxColumn1
        '
        Me.CPSDataGridViewTextBoxColumn1.DataPropertyName = "CPS"
        Me.CPSDataGridViewTextBoxColumn1.HeaderText = "CPS"
        Me.CPSDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.CPSDataGridViewTextBoxColumn1.Name = "CPSDataGridViewTextBoxColumn1"
        Me.CPSDataGridViewTextBoxColumn1.Width = 150
        '
        'CT1DataGridViewTextBoxColumn
        '
        Me.CT1DataGridViewTextBoxColumn.DataPropertyName = "CT1"
        Me.CT1DataGridViewTextBoxColumn.HeaderText = "CT1"
        Me.CT1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CT1DataGridViewTextBoxColumn.Name = "CT1DataGridViewTextBoxColumn"
        Me.CT1DataGridViewTextBoxColumn.Width = 150
        '
        'FIODataGridViewTextBoxColumn
        '
        Me.FIODataGridViewTextBoxColumn.DataPropertyName = "FIO"
        Me.FIODataGridViewTextBoxColumn.HeaderText = "FIO"
        Me.FIODataGridViewTextBoxColumn.MinimumWidth = 8
        Me.FIODataGridViewTextBoxColumn.Name = "FIODataGridViewTextBoxColumn"
        Me.FIODataGridViewTextBoxColumn.Width = 150
        '
        'DayOnDataGridViewTextBoxColumn
        '
        Me.DayOnDataGridViewTextBoxColumn.DataPropertyName = "DayOn"
        Me.DayOnDataGridViewTextBoxColumn.HeaderText = "DayOn"
        Me.DayOnDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DayOnDataGridViewTextBoxColumn.Name = "DayOnDataGridViewTextBoxColumn"
        Me.DayOnDataGridViewTextBoxColumn.Width = 150
        '
        'DayOffDataGridViewTextBoxColumn
        '
        Me.DayOffDataGridViewTextBoxColumn.DataPropertyName = "DayOff"
        Me.DayOffDataGridViewTextBoxColumn.HeaderText = "DayOff"
        Me.DayOffDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DayOffDataGridViewTextBoxColumn.Name = "DayOffDataGridViewTextBoxColumn"
        Me.DayOffDataGridViewTextBoxColumn.Width = 150
        '
        'FKTimeSheetTeacher1TimeSheetTeacher2BindingSource
        '
        Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.DataSource = Me.TimeSheetTeacher1BindingSource
        Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.DataMember = "FK_TimeSheetTeacher1_TimeSheetTeacher2"
        '
        'SetTeachers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 669)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SetTeachers"
        Me.Text = "Назначение учителей"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeSheetTeacher1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTimeSheetTeacher1TimeSheetTeacher2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents CPSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GroupsDescriptionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TimeSheetTeacher1BindingSource As BindingSource
    Friend WithEvents CurDataSet As CurDataSet
    Friend WithEvents DataGridView2 As AssistantPro.BoundDataGridView
    Friend WithEvents CPSDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CT1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FIODataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOffDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FKTimeSheetTeacher1TimeSheetTeacher2BindingSource As BindingSource
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MetagroupTeachers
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New AssistantPro.BoundDataGridView()
        Me.AllLists = New AssistantPro.AllLists()
        Me.MetaGroupTeachersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tarif1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CF1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CT1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DayOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetaGroupTeachersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarif1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(610, 698)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(0, 658)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(610, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Сохранить"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CF1DataGridViewTextBoxColumn, Me.CT1DataGridViewTextBoxColumn, Me.DayOnDataGridViewTextBoxColumn, Me.DayOffDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MetaGroupTeachersBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(610, 658)
        Me.DataGridView1.TabIndex = 1
        '
        'AllLists
        '
        Me.AllLists.DataSetName = "AllLists"
        Me.AllLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MetaGroupTeachersBindingSource
        '
        Me.MetaGroupTeachersBindingSource.DataMember = "MetaGroupTeachers"
        Me.MetaGroupTeachersBindingSource.DataSource = Me.AllLists
        '
        'Tarif1BindingSource
        '
        Me.Tarif1BindingSource.DataMember = "Tarif1"
        Me.Tarif1BindingSource.DataSource = Me.AllLists
        '
        'CF1DataGridViewTextBoxColumn
        '
        Me.CF1DataGridViewTextBoxColumn.DataPropertyName = "CF1"
        Me.CF1DataGridViewTextBoxColumn.HeaderText = "CF1"
        Me.CF1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CF1DataGridViewTextBoxColumn.Name = "CF1DataGridViewTextBoxColumn"
        Me.CF1DataGridViewTextBoxColumn.Visible = False
        Me.CF1DataGridViewTextBoxColumn.Width = 150
        '
        'CT1DataGridViewTextBoxColumn
        '
        Me.CT1DataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.CT1DataGridViewTextBoxColumn.DataPropertyName = "CT1"
        Me.CT1DataGridViewTextBoxColumn.DataSource = Me.Tarif1BindingSource
        Me.CT1DataGridViewTextBoxColumn.DisplayMember = "FIO"
        Me.CT1DataGridViewTextBoxColumn.HeaderText = "Учитель"
        Me.CT1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CT1DataGridViewTextBoxColumn.Name = "CT1DataGridViewTextBoxColumn"
        Me.CT1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CT1DataGridViewTextBoxColumn.ValueMember = "CT1"
        Me.CT1DataGridViewTextBoxColumn.Width = 150
        '
        'DayOnDataGridViewTextBoxColumn
        '
        Me.DayOnDataGridViewTextBoxColumn.DataPropertyName = "DayOn"
        Me.DayOnDataGridViewTextBoxColumn.HeaderText = "С..."
        Me.DayOnDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DayOnDataGridViewTextBoxColumn.Name = "DayOnDataGridViewTextBoxColumn"
        Me.DayOnDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DayOnDataGridViewTextBoxColumn.Width = 150
        '
        'DayOffDataGridViewTextBoxColumn
        '
        Me.DayOffDataGridViewTextBoxColumn.DataPropertyName = "DayOff"
        Me.DayOffDataGridViewTextBoxColumn.HeaderText = "По..."
        Me.DayOffDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DayOffDataGridViewTextBoxColumn.Name = "DayOffDataGridViewTextBoxColumn"
        Me.DayOffDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DayOffDataGridViewTextBoxColumn.Width = 150
        '
        'MetagroupTeachers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 698)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "MetagroupTeachers"
        Me.Text = "MetagroupTeachers"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetaGroupTeachersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarif1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridView1 As AssistantPro.BoundDataGridView
    Friend WithEvents MetaGroupTeachersBindingSource As BindingSource
    Friend WithEvents AllLists As AllLists
    Friend WithEvents CF1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CT1DataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents Tarif1BindingSource As BindingSource
    Friend WithEvents DayOnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOffDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class

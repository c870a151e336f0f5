<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListForm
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New AssistantPro.BoundDataGridView()
        Me.AllLists = New AssistantPro.AllLists()
        Me.MetagroupHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MetagroupNCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NC1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NC2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetagroupHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetagroupNCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(610, 400)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(0, 360)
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HDataGridViewTextBoxColumn, Me.NCDataGridViewTextBoxColumn, Me.NC1DataGridViewTextBoxColumn, Me.NC2DataGridViewTextBoxColumn, Me.DayOnDataGridViewTextBoxColumn, Me.DayOffDataGridViewTextBoxColumn})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(610, 360)
        Me.DataGridView1.TabIndex = 1
        '
        'AllLists
        '
        Me.AllLists.DataSetName = "AllLists"
        Me.AllLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MetagroupHoursBindingSource
        '
        Me.MetagroupHoursBindingSource.DataMember = "MetagroupHours"
        Me.MetagroupHoursBindingSource.DataSource = Me.AllLists
        '
        'MetagroupNCBindingSource
        '
        Me.MetagroupNCBindingSource.DataMember = "MetagroupNC"
        Me.MetagroupNCBindingSource.DataSource = Me.AllLists
        '
        'HDataGridViewTextBoxColumn
        '
        Me.HDataGridViewTextBoxColumn.DataPropertyName = "H"
        Me.HDataGridViewTextBoxColumn.HeaderText = "Часов в неделю"
        Me.HDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.HDataGridViewTextBoxColumn.Name = "HDataGridViewTextBoxColumn"
        Me.HDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HDataGridViewTextBoxColumn.Width = 150
        '
        'NCDataGridViewTextBoxColumn
        '
        Me.NCDataGridViewTextBoxColumn.DataPropertyName = "NC"
        Me.NCDataGridViewTextBoxColumn.HeaderText = "Детей всего"
        Me.NCDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.NCDataGridViewTextBoxColumn.Name = "NCDataGridViewTextBoxColumn"
        Me.NCDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NCDataGridViewTextBoxColumn.Width = 150
        '
        'NC1DataGridViewTextBoxColumn
        '
        Me.NC1DataGridViewTextBoxColumn.DataPropertyName = "NC1"
        Me.NC1DataGridViewTextBoxColumn.HeaderText = "Инв. k=2"
        Me.NC1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.NC1DataGridViewTextBoxColumn.Name = "NC1DataGridViewTextBoxColumn"
        Me.NC1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NC1DataGridViewTextBoxColumn.Width = 150
        '
        'NC2DataGridViewTextBoxColumn
        '
        Me.NC2DataGridViewTextBoxColumn.DataPropertyName = "NC2"
        Me.NC2DataGridViewTextBoxColumn.HeaderText = "Инв. k=3"
        Me.NC2DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.NC2DataGridViewTextBoxColumn.Name = "NC2DataGridViewTextBoxColumn"
        Me.NC2DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NC2DataGridViewTextBoxColumn.Width = 150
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
        'ListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 400)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "ListForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ListForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllLists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetagroupHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetagroupNCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridView1 As AssistantPro.BoundDataGridView
    Friend WithEvents AllLists As AllLists
    Friend WithEvents MetagroupHoursBindingSource As BindingSource
    Friend WithEvents MetagroupNCBindingSource As BindingSource
    Friend WithEvents HDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NCDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NC1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NC2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOffDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class

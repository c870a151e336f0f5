<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class WhichGroupToPut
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.WhichGroupToPutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllLists = New AssistantPro.AllLists()
        Me.CFHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplyParamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhichGroupToPutBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AllLists,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = false
        Me.DataGridView1.AllowUserToDeleteRows = false
        Me.DataGridView1.AllowUserToResizeColumns = false
        Me.DataGridView1.AllowUserToResizeRows = false
        Me.DataGridView1.AutoGenerateColumns = false
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CFHDataGridViewTextBoxColumn, Me.DisplyParamDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.WhichGroupToPutBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = false
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = true
        Me.DataGridView1.RowHeadersVisible = false
        Me.DataGridView1.RowHeadersWidth = 62
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(800, 450)
        Me.DataGridView1.TabIndex = 0
        '
        'WhichGroupToPutBindingSource
        '
        Me.WhichGroupToPutBindingSource.DataMember = "WhichGroupToPut"
        Me.WhichGroupToPutBindingSource.DataSource = Me.AllLists
        '
        'AllLists
        '
        Me.AllLists.DataSetName = "AllLists"
        Me.AllLists.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CFHDataGridViewTextBoxColumn
        '
        Me.CFHDataGridViewTextBoxColumn.DataPropertyName = "CFH"
        Me.CFHDataGridViewTextBoxColumn.HeaderText = "CFH"
        Me.CFHDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CFHDataGridViewTextBoxColumn.Name = "CFHDataGridViewTextBoxColumn"
        Me.CFHDataGridViewTextBoxColumn.ReadOnly = true
        Me.CFHDataGridViewTextBoxColumn.Visible = false
        Me.CFHDataGridViewTextBoxColumn.Width = 150
        '
        'DisplyParamDataGridViewTextBoxColumn
        '
        Me.DisplyParamDataGridViewTextBoxColumn.DataPropertyName = "DisplyParam"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DisplyParamDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DisplyParamDataGridViewTextBoxColumn.HeaderText = "DisplyParam"
        Me.DisplyParamDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DisplyParamDataGridViewTextBoxColumn.Name = "DisplyParamDataGridViewTextBoxColumn"
        Me.DisplyParamDataGridViewTextBoxColumn.ReadOnly = true
        Me.DisplyParamDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DisplyParamDataGridViewTextBoxColumn.Width = 150
        '
        'WhichGroupToPut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 20!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.ControlBox = false
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "WhichGroupToPut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WhichGroupToPut"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhichGroupToPutBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AllLists,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents WhichGroupToPutBindingSource As BindingSource
    Friend WithEvents AllLists As AllLists
    Friend WithEvents CFHDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DisplyParamDataGridViewTextBoxColumn As DataGridViewButtonColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotificationForm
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Notification2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintingDataSet = New AssistantPro.PrintingDataSet()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CT1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FIODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UseMeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UseMeTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Notification1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.RIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BotTextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.InterfaceFlagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.OldVDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotificationBotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.Notification2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Notification1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotificationBotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Notification2BindingSource
        '
        Me.Notification2BindingSource.DataMember = "Notification2"
        Me.Notification2BindingSource.DataSource = Me.PrintingDataSet
        '
        'PrintingDataSet
        '
        Me.PrintingDataSet.DataSetName = "PrintingDataSet"
        Me.PrintingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1332, 638)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 381)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(532, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Настройка внешнего вида уведомления"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CT1DataGridViewTextBoxColumn, Me.FIODataGridViewTextBoxColumn, Me.UseMeDataGridViewTextBoxColumn, Me.UseMeTextDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Notification1BindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(532, 341)
        Me.DataGridView1.TabIndex = 1
        '
        'CT1DataGridViewTextBoxColumn
        '
        Me.CT1DataGridViewTextBoxColumn.DataPropertyName = "CT1"
        Me.CT1DataGridViewTextBoxColumn.HeaderText = "CT1"
        Me.CT1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CT1DataGridViewTextBoxColumn.Name = "CT1DataGridViewTextBoxColumn"
        Me.CT1DataGridViewTextBoxColumn.ReadOnly = True
        Me.CT1DataGridViewTextBoxColumn.Visible = False
        Me.CT1DataGridViewTextBoxColumn.Width = 150
        '
        'FIODataGridViewTextBoxColumn
        '
        Me.FIODataGridViewTextBoxColumn.DataPropertyName = "FIO"
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.FIODataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.FIODataGridViewTextBoxColumn.HeaderText = "ФИО"
        Me.FIODataGridViewTextBoxColumn.MinimumWidth = 8
        Me.FIODataGridViewTextBoxColumn.Name = "FIODataGridViewTextBoxColumn"
        Me.FIODataGridViewTextBoxColumn.ReadOnly = True
        Me.FIODataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FIODataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FIODataGridViewTextBoxColumn.Width = 150
        '
        'UseMeDataGridViewTextBoxColumn
        '
        Me.UseMeDataGridViewTextBoxColumn.DataPropertyName = "UseMe"
        Me.UseMeDataGridViewTextBoxColumn.HeaderText = "UseMe"
        Me.UseMeDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UseMeDataGridViewTextBoxColumn.Name = "UseMeDataGridViewTextBoxColumn"
        Me.UseMeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UseMeDataGridViewTextBoxColumn.Visible = False
        Me.UseMeDataGridViewTextBoxColumn.Width = 150
        '
        'UseMeTextDataGridViewTextBoxColumn
        '
        Me.UseMeTextDataGridViewTextBoxColumn.DataPropertyName = "UseMeText"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Green
        Me.UseMeTextDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.UseMeTextDataGridViewTextBoxColumn.HeaderText = " "
        Me.UseMeTextDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UseMeTextDataGridViewTextBoxColumn.Name = "UseMeTextDataGridViewTextBoxColumn"
        Me.UseMeTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.UseMeTextDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UseMeTextDataGridViewTextBoxColumn.Width = 150
        '
        'Notification1BindingSource
        '
        Me.Notification1BindingSource.DataMember = "Notification1"
        Me.Notification1BindingSource.DataSource = Me.PrintingDataSet
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(0, 341)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(532, 40)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(0, 597)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(532, 41)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Обновить уведомления"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Notification2BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "AssistantPro.PrintNotification.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(532, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.TableLayoutPanel1.SetRowSpan(Me.ReportViewer1, 6)
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 638)
        Me.ReportViewer1.TabIndex = 4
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RIDDataGridViewTextBoxColumn, Me.BDataGridViewTextBoxColumn, Me.BotTextDataGridViewTextBoxColumn, Me.VDataGridViewTextBoxColumn, Me.OldVDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.NotificationBotBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 451)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 62
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(532, 146)
        Me.DataGridView2.TabIndex = 5
        '
        'RIDDataGridViewTextBoxColumn
        '
        Me.RIDDataGridViewTextBoxColumn.DataPropertyName = "RID"
        Me.RIDDataGridViewTextBoxColumn.HeaderText = "RID"
        Me.RIDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.RIDDataGridViewTextBoxColumn.Name = "RIDDataGridViewTextBoxColumn"
        Me.RIDDataGridViewTextBoxColumn.Visible = False
        Me.RIDDataGridViewTextBoxColumn.Width = 150
        '
        'BDataGridViewTextBoxColumn
        '
        Me.BDataGridViewTextBoxColumn.DataPropertyName = "B"
        Me.BDataGridViewTextBoxColumn.HeaderText = "B"
        Me.BDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.BDataGridViewTextBoxColumn.Name = "BDataGridViewTextBoxColumn"
        Me.BDataGridViewTextBoxColumn.Visible = False
        Me.BDataGridViewTextBoxColumn.Width = 150
        '
        'BotTextDataGridViewTextBoxColumn
        '
        Me.BotTextDataGridViewTextBoxColumn.DataPropertyName = "BotText"
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BotTextDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.BotTextDataGridViewTextBoxColumn.HeaderText = "Строка"
        Me.BotTextDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.BotTextDataGridViewTextBoxColumn.Name = "BotTextDataGridViewTextBoxColumn"
        Me.BotTextDataGridViewTextBoxColumn.ReadOnly = True
        Me.BotTextDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BotTextDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BotTextDataGridViewTextBoxColumn.Width = 150
        '
        'VDataGridViewTextBoxColumn
        '
        Me.VDataGridViewTextBoxColumn.CellTemplate = New AssistantPro.ComboValueCell()
        Me.VDataGridViewTextBoxColumn.DataPropertyName = "V"
        Me.VDataGridViewTextBoxColumn.DataSource = Me.InterfaceFlagBindingSource
        Me.VDataGridViewTextBoxColumn.DisplayMember = "ValueText"
        Me.VDataGridViewTextBoxColumn.HeaderText = ""
        Me.VDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.VDataGridViewTextBoxColumn.Name = "VDataGridViewTextBoxColumn"
        Me.VDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VDataGridViewTextBoxColumn.ValueMember = "CodeValue"
        Me.VDataGridViewTextBoxColumn.Width = 150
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
        'OldVDataGridViewTextBoxColumn
        '
        Me.OldVDataGridViewTextBoxColumn.DataPropertyName = "OldV"
        Me.OldVDataGridViewTextBoxColumn.HeaderText = "OldV"
        Me.OldVDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.OldVDataGridViewTextBoxColumn.Name = "OldVDataGridViewTextBoxColumn"
        Me.OldVDataGridViewTextBoxColumn.Visible = False
        Me.OldVDataGridViewTextBoxColumn.Width = 150
        '
        'NotificationBotBindingSource
        '
        Me.NotificationBotBindingSource.DataMember = "NotificationBot"
        Me.NotificationBotBindingSource.DataSource = Me.CurDataSet
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Green
        Me.Button3.Location = New System.Drawing.Point(0, 411)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(532, 40)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NotificationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1332, 638)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NotificationForm"
        Me.Text = "Уведомления на учебный год"
        CType(Me.Notification2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Notification1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotificationBotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Notification1BindingSource As BindingSource
    Friend WithEvents PrintingDataSet As PrintingDataSet
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Notification2BindingSource As BindingSource
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents NotificationBotBindingSource As BindingSource
    Friend WithEvents CurDataSet As CurDataSet
    Friend WithEvents RIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BotTextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VDataGridViewTextBoxColumn As DataGridViewComboBoxColumn
    Friend WithEvents InterfaceFlagBindingSource As BindingSource
    Friend WithEvents OldVDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CT1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FIODataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UseMeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UseMeTextDataGridViewTextBoxColumn As DataGridViewButtonColumn
    Friend WithEvents Button3 As Button
End Class

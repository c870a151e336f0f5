<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NewUserRegister
    Inherits System.Windows.Forms.Form

    'Форма переопределяет Dispose для очистки списка компонентов.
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

    'Требуется конструктору форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: Следующая процедура является обязательной для конструктора форм. Её можно изменить при помощи Windows Form Designer.  
    'Изменять её в редакторе кода не рекомендуется.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchoolNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompSNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pass1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pass2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewSchoolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintingDataSet = New AssistantPro.PrintingDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewSchoolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1133, 416)
        Me.TableLayoutPanel1.TabIndex = 0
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CSDataGridViewTextBoxColumn, Me.SchoolNameDataGridViewTextBoxColumn, Me.CompSNDataGridViewTextBoxColumn, Me.UNDataGridViewTextBoxColumn, Me.Pass1DataGridViewTextBoxColumn, Me.Pass2DataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView1, 2)
        Me.DataGridView1.DataSource = Me.NewSchoolBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(1133, 168)
        Me.DataGridView1.TabIndex = 0
        '
        'CSDataGridViewTextBoxColumn
        '
        Me.CSDataGridViewTextBoxColumn.DataPropertyName = "CS"
        Me.CSDataGridViewTextBoxColumn.HeaderText = "Код учреждения"
        Me.CSDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CSDataGridViewTextBoxColumn.Name = "CSDataGridViewTextBoxColumn"
        Me.CSDataGridViewTextBoxColumn.Width = 150
        '
        'SchoolNameDataGridViewTextBoxColumn
        '
        Me.SchoolNameDataGridViewTextBoxColumn.DataPropertyName = "SchoolName"
        Me.SchoolNameDataGridViewTextBoxColumn.HeaderText = "Наименование учреждения"
        Me.SchoolNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SchoolNameDataGridViewTextBoxColumn.Name = "SchoolNameDataGridViewTextBoxColumn"
        Me.SchoolNameDataGridViewTextBoxColumn.Width = 150
        '
        'CompSNDataGridViewTextBoxColumn
        '
        Me.CompSNDataGridViewTextBoxColumn.DataPropertyName = "CompSN"
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CompSNDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CompSNDataGridViewTextBoxColumn.HeaderText = "CompSN"
        Me.CompSNDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CompSNDataGridViewTextBoxColumn.Name = "CompSNDataGridViewTextBoxColumn"
        Me.CompSNDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompSNDataGridViewTextBoxColumn.Width = 150
        '
        'UNDataGridViewTextBoxColumn
        '
        Me.UNDataGridViewTextBoxColumn.DataPropertyName = "UN"
        Me.UNDataGridViewTextBoxColumn.HeaderText = "Пользователь"
        Me.UNDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UNDataGridViewTextBoxColumn.Name = "UNDataGridViewTextBoxColumn"
        Me.UNDataGridViewTextBoxColumn.Width = 150
        '
        'Pass1DataGridViewTextBoxColumn
        '
        Me.Pass1DataGridViewTextBoxColumn.DataPropertyName = "Pass1"
        Me.Pass1DataGridViewTextBoxColumn.HeaderText = "Пароль"
        Me.Pass1DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.Pass1DataGridViewTextBoxColumn.Name = "Pass1DataGridViewTextBoxColumn"
        Me.Pass1DataGridViewTextBoxColumn.Width = 150
        '
        'Pass2DataGridViewTextBoxColumn
        '
        Me.Pass2DataGridViewTextBoxColumn.DataPropertyName = "Pass2"
        Me.Pass2DataGridViewTextBoxColumn.HeaderText = "Пароль"
        Me.Pass2DataGridViewTextBoxColumn.MinimumWidth = 8
        Me.Pass2DataGridViewTextBoxColumn.Name = "Pass2DataGridViewTextBoxColumn"
        Me.Pass2DataGridViewTextBoxColumn.Width = 150
        '
        'NewSchoolBindingSource
        '
        Me.NewSchoolBindingSource.DataMember = "NewSchool"
        Me.NewSchoolBindingSource.DataSource = Me.PrintingDataSet
        '
        'PrintingDataSet
        '
        Me.PrintingDataSet.DataSetName = "PrintingDataSet"
        Me.PrintingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 168)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1133, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Этот компьютер уже зарегистрирован в системе"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(0, 376)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(566, 40)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Отменить"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(566, 376)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(567, 40)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Зарегистрировать"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NewUserRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1133, 416)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NewUserRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Регистрация нового пользователя"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewSchoolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents NewSchoolBindingSource As BindingSource
    Friend WithEvents PrintingDataSet As AssistantPro.PrintingDataSet
    Friend WithEvents CSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SchoolNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CompSNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Pass1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Pass2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterForm2025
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchoolNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllSchoolsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserReg = New AssistantPro.UserReg()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.CSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThePassDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKAllSchoolsAllUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.UIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKAllUsersUserCompsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SC_TB = New System.Windows.Forms.TextBox()
        Me.SchoolName_TB = New System.Windows.Forms.TextBox()
        Me.CS_TB1 = New System.Windows.Forms.TextBox()
        Me.UID_TB1 = New System.Windows.Forms.TextBox()
        Me.UN_TB1 = New System.Windows.Forms.TextBox()
        Me.UID_TB2 = New System.Windows.Forms.TextBox()
        Me.CompID_TB2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllSchoolsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKAllSchoolsAllUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKAllUsersUserCompsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView3, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SC_TB, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SchoolName_TB, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CS_TB1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.UID_TB1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.UN_TB1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.UID_TB2, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CompID_TB2, 8, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1420, 614)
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
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CSDataGridViewTextBoxColumn, Me.SchoolNameDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView1, 2)
        Me.DataGridView1.DataSource = Me.AllSchoolsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 62
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(354, 544)
        Me.DataGridView1.TabIndex = 0
        '
        'CSDataGridViewTextBoxColumn
        '
        Me.CSDataGridViewTextBoxColumn.DataPropertyName = "CS"
        Me.CSDataGridViewTextBoxColumn.HeaderText = "CS"
        Me.CSDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CSDataGridViewTextBoxColumn.Name = "CSDataGridViewTextBoxColumn"
        Me.CSDataGridViewTextBoxColumn.ReadOnly = True
        Me.CSDataGridViewTextBoxColumn.Width = 150
        '
        'SchoolNameDataGridViewTextBoxColumn
        '
        Me.SchoolNameDataGridViewTextBoxColumn.DataPropertyName = "SchoolName"
        Me.SchoolNameDataGridViewTextBoxColumn.HeaderText = "SchoolName"
        Me.SchoolNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SchoolNameDataGridViewTextBoxColumn.Name = "SchoolNameDataGridViewTextBoxColumn"
        Me.SchoolNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SchoolNameDataGridViewTextBoxColumn.Width = 150
        '
        'AllSchoolsBindingSource
        '
        Me.AllSchoolsBindingSource.DataMember = "AllSchools"
        Me.AllSchoolsBindingSource.DataSource = Me.UserReg
        '
        'UserReg
        '
        Me.UserReg.DataSetName = "UserReg"
        Me.UserReg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CSDataGridViewTextBoxColumn1, Me.UIDDataGridViewTextBoxColumn, Me.UNDataGridViewTextBoxColumn, Me.ThePassDataGridViewTextBoxColumn, Me.DayOnDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView2, 5)
        Me.DataGridView2.DataSource = Me.FKAllSchoolsAllUsersBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(354, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 62
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(708, 544)
        Me.DataGridView2.TabIndex = 1
        '
        'CSDataGridViewTextBoxColumn1
        '
        Me.CSDataGridViewTextBoxColumn1.DataPropertyName = "CS"
        Me.CSDataGridViewTextBoxColumn1.HeaderText = "CS"
        Me.CSDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.CSDataGridViewTextBoxColumn1.Name = "CSDataGridViewTextBoxColumn1"
        Me.CSDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CSDataGridViewTextBoxColumn1.Width = 150
        '
        'UIDDataGridViewTextBoxColumn
        '
        Me.UIDDataGridViewTextBoxColumn.DataPropertyName = "UID"
        Me.UIDDataGridViewTextBoxColumn.HeaderText = "UID"
        Me.UIDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UIDDataGridViewTextBoxColumn.Name = "UIDDataGridViewTextBoxColumn"
        Me.UIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.UIDDataGridViewTextBoxColumn.Width = 150
        '
        'UNDataGridViewTextBoxColumn
        '
        Me.UNDataGridViewTextBoxColumn.DataPropertyName = "UN"
        Me.UNDataGridViewTextBoxColumn.HeaderText = "UN"
        Me.UNDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UNDataGridViewTextBoxColumn.Name = "UNDataGridViewTextBoxColumn"
        Me.UNDataGridViewTextBoxColumn.ReadOnly = True
        Me.UNDataGridViewTextBoxColumn.Width = 150
        '
        'ThePassDataGridViewTextBoxColumn
        '
        Me.ThePassDataGridViewTextBoxColumn.DataPropertyName = "ThePass"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.Control
        Me.ThePassDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ThePassDataGridViewTextBoxColumn.HeaderText = "ThePass"
        Me.ThePassDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ThePassDataGridViewTextBoxColumn.Name = "ThePassDataGridViewTextBoxColumn"
        Me.ThePassDataGridViewTextBoxColumn.ReadOnly = True
        Me.ThePassDataGridViewTextBoxColumn.Width = 150
        '
        'DayOnDataGridViewTextBoxColumn
        '
        Me.DayOnDataGridViewTextBoxColumn.DataPropertyName = "DayOn"
        Me.DayOnDataGridViewTextBoxColumn.HeaderText = "DayOn"
        Me.DayOnDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DayOnDataGridViewTextBoxColumn.Name = "DayOnDataGridViewTextBoxColumn"
        Me.DayOnDataGridViewTextBoxColumn.ReadOnly = True
        Me.DayOnDataGridViewTextBoxColumn.Width = 150
        '
        'FKAllSchoolsAllUsersBindingSource
        '
        Me.FKAllSchoolsAllUsersBindingSource.DataMember = "AllUsers"
        Me.FKAllSchoolsAllUsersBindingSource.DataSource = Me.UserReg
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UIDDataGridViewTextBoxColumn1, Me.CompIDDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView3, 2)
        Me.DataGridView3.DataSource = Me.FKAllUsersUserCompsBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(1062, 0)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 62
        Me.DataGridView3.RowTemplate.Height = 20
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView3.Size = New System.Drawing.Size(358, 544)
        Me.DataGridView3.TabIndex = 2
        '
        'UIDDataGridViewTextBoxColumn1
        '
        Me.UIDDataGridViewTextBoxColumn1.DataPropertyName = "UID"
        Me.UIDDataGridViewTextBoxColumn1.HeaderText = "UID"
        Me.UIDDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.UIDDataGridViewTextBoxColumn1.Name = "UIDDataGridViewTextBoxColumn1"
        Me.UIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UIDDataGridViewTextBoxColumn1.Width = 150
        '
        'CompIDDataGridViewTextBoxColumn
        '
        Me.CompIDDataGridViewTextBoxColumn.DataPropertyName = "CompID"
        Me.CompIDDataGridViewTextBoxColumn.HeaderText = "CompID"
        Me.CompIDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.CompIDDataGridViewTextBoxColumn.Name = "CompIDDataGridViewTextBoxColumn"
        Me.CompIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompIDDataGridViewTextBoxColumn.Width = 150
        '
        'FKAllUsersUserCompsBindingSource
        '
        Me.FKAllUsersUserCompsBindingSource.DataMember = "UserComps"
        Me.FKAllUsersUserCompsBindingSource.DataSource = Me.UserReg
        '
        'Button1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button1, 2)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(0, 574)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(354, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save school"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button2, 5)
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(354, 574)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(708, 40)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Save user"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button3, 2)
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Green
        Me.Button3.Location = New System.Drawing.Point(1062, 574)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(358, 40)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Save comp"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SC_TB
        '
        Me.SC_TB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SC_TB.Location = New System.Drawing.Point(3, 547)
        Me.SC_TB.Name = "SC_TB"
        Me.SC_TB.Size = New System.Drawing.Size(93, 26)
        Me.SC_TB.TabIndex = 6
        '
        'SchoolName_TB
        '
        Me.SchoolName_TB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SchoolName_TB.Location = New System.Drawing.Point(102, 547)
        Me.SchoolName_TB.Name = "SchoolName_TB"
        Me.SchoolName_TB.Size = New System.Drawing.Size(249, 26)
        Me.SchoolName_TB.TabIndex = 7
        '
        'CS_TB1
        '
        Me.CS_TB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CS_TB1.Location = New System.Drawing.Point(357, 547)
        Me.CS_TB1.Name = "CS_TB1"
        Me.CS_TB1.Size = New System.Drawing.Size(93, 26)
        Me.CS_TB1.TabIndex = 8
        '
        'UID_TB1
        '
        Me.UID_TB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UID_TB1.Location = New System.Drawing.Point(456, 547)
        Me.UID_TB1.Name = "UID_TB1"
        Me.UID_TB1.Size = New System.Drawing.Size(93, 26)
        Me.UID_TB1.TabIndex = 9
        '
        'UN_TB1
        '
        Me.UN_TB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UN_TB1.Location = New System.Drawing.Point(555, 547)
        Me.UN_TB1.Name = "UN_TB1"
        Me.UN_TB1.Size = New System.Drawing.Size(306, 26)
        Me.UN_TB1.TabIndex = 10
        '
        'UID_TB2
        '
        Me.UID_TB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UID_TB2.Location = New System.Drawing.Point(1065, 547)
        Me.UID_TB2.Name = "UID_TB2"
        Me.UID_TB2.Size = New System.Drawing.Size(93, 26)
        Me.UID_TB2.TabIndex = 11
        '
        'CompID_TB2
        '
        Me.CompID_TB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompID_TB2.Enabled = False
        Me.CompID_TB2.Location = New System.Drawing.Point(1164, 547)
        Me.CompID_TB2.Name = "CompID_TB2"
        Me.CompID_TB2.Size = New System.Drawing.Size(253, 26)
        Me.CompID_TB2.TabIndex = 12
        '
        'RegisterForm2025
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1420, 614)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "RegisterForm2025"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegisterForm2025"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllSchoolsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKAllSchoolsAllUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKAllUsersUserCompsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents CSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SchoolNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AllSchoolsBindingSource As BindingSource
    Friend WithEvents UserReg As UserReg
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents FKAllSchoolsAllUsersBindingSource As BindingSource
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents UIDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CompIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FKAllUsersUserCompsBindingSource As BindingSource
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents CSDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents UIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UNDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThePassDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DayOnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SC_TB As TextBox
    Friend WithEvents SchoolName_TB As TextBox
    Friend WithEvents CS_TB1 As TextBox
    Friend WithEvents UID_TB1 As TextBox
    Friend WithEvents UN_TB1 As TextBox
    Friend WithEvents UID_TB2 As TextBox
    Friend WithEvents CompID_TB2 As TextBox
End Class

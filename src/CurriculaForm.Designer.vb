Partial Class CurriculaForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CurriculaForm))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FilterControl1 = New AssistantPro.FilterControl()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.InterfaceFlag1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurDataSet = New AssistantPro.CurDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CurriculaDataGridView = New AssistantPro.BoundDataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.InterfaceFlagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SetDefaultCurricula = New System.Windows.Forms.ToolStripMenuItem()
        Me.TeachersMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForChoosenSubjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForChoosenHoursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThroughTheYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeThroughTheYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoursPerWeekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TeachersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberOfStudentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeCurThroughTheYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentsMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetaGroupsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurriculaInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeSheetInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplittingSchoolGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MethaComplexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.InterfaceFlag1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurriculaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.FilterControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox1, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CurriculaDataGridView, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MenuStrip1, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1819, 533)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FilterControl1
        '
        Me.FilterControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterControl1.Location = New System.Drawing.Point(0, 0)
        Me.FilterControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.FilterControl1.Name = "FilterControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.FilterControl1, 2)
        Me.FilterControl1.Size = New System.Drawing.Size(170, 483)
        Me.FilterControl1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.InterfaceFlag1BindingSource
        Me.ComboBox1.DisplayMember = "ValueText"
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1619, 0)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 30)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.ValueMember = "CodeValue"
        '
        'InterfaceFlag1BindingSource
        '
        Me.InterfaceFlag1BindingSource.DataMember = "InterfaceFlag1"
        Me.InterfaceFlag1BindingSource.DataSource = Me.CurDataSet
        '
        'CurDataSet
        '
        Me.CurDataSet.DataSetName = "CurDataSet"
        Me.CurDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(170, 483)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(408, 40)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Добавить предмет"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CurriculaDataGridView
        '
        Me.CurriculaDataGridView.AllowUserToAddRows = False
        Me.CurriculaDataGridView.AllowUserToDeleteRows = False
        Me.CurriculaDataGridView.AllowUserToResizeColumns = False
        Me.CurriculaDataGridView.AllowUserToResizeRows = False
        Me.CurriculaDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CurriculaDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CurriculaDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CurriculaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.CurriculaDataGridView, 6)
        Me.CurriculaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurriculaDataGridView.Location = New System.Drawing.Point(170, 35)
        Me.CurriculaDataGridView.Margin = New System.Windows.Forms.Padding(0)
        Me.CurriculaDataGridView.Name = "CurriculaDataGridView"
        Me.CurriculaDataGridView.RowHeadersVisible = False
        Me.CurriculaDataGridView.RowHeadersWidth = 62
        Me.CurriculaDataGridView.RowTemplate.Height = 20
        Me.CurriculaDataGridView.Size = New System.Drawing.Size(1649, 448)
        Me.CurriculaDataGridView.TabIndex = 3
        '
        'Button2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button2, 2)
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(1470, 483)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(349, 40)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Сохранить и закрыть"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Green
        Me.Button3.Location = New System.Drawing.Point(1370, 483)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 40)
        Me.Button3.TabIndex = 5
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.InterfaceFlagBindingSource
        Me.ComboBox2.DisplayMember = "ValueText"
        Me.ComboBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(170, 0)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(408, 30)
        Me.ComboBox2.TabIndex = 6
        Me.ComboBox2.ValueMember = "CodeValue"
        '
        'InterfaceFlagBindingSource
        '
        Me.InterfaceFlagBindingSource.DataMember = "InterfaceFlag"
        Me.InterfaceFlagBindingSource.DataSource = Me.CurDataSet
        '
        'ProgressBar1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ProgressBar1, 7)
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 523)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1819, 10)
        Me.ProgressBar1.TabIndex = 7
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Green
        Me.Button4.Location = New System.Drawing.Point(578, 483)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(396, 40)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Показать нерозданные часы"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(974, 483)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(396, 40)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Показать подгруппы без детей"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(0, 483)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(170, 40)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Отменить"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.MenuStrip1, 4)
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetDefaultCurricula, Me.TeachersMIToolStripMenuItem, Me.StudentsMIToolStripMenuItem, Me.MetaGroupsMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(578, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 1, 0, 1)
        Me.MenuStrip1.Size = New System.Drawing.Size(1041, 35)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "Расстановка кадров"
        '
        'SetDefaultCurricula
        '
        Me.SetDefaultCurricula.Name = "SetDefaultCurricula"
        Me.SetDefaultCurricula.Size = New System.Drawing.Size(211, 33)
        Me.SetDefaultCurricula.Text = "План по умолчанию"
        '
        'TeachersMIToolStripMenuItem
        '
        Me.TeachersMIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForChoosenSubjectsToolStripMenuItem, Me.ForChoosenHoursToolStripMenuItem, Me.ThroughTheYearToolStripMenuItem, Me.ChangeThroughTheYearToolStripMenuItem, Me.ChangeCurThroughTheYearToolStripMenuItem})
        Me.TeachersMIToolStripMenuItem.Name = "TeachersMIToolStripMenuItem"
        Me.TeachersMIToolStripMenuItem.Size = New System.Drawing.Size(235, 33)
        Me.TeachersMIToolStripMenuItem.Text = "Расстановка учителей"
        '
        'ForChoosenSubjectsToolStripMenuItem
        '
        Me.ForChoosenSubjectsToolStripMenuItem.Name = "ForChoosenSubjectsToolStripMenuItem"
        Me.ForChoosenSubjectsToolStripMenuItem.Size = New System.Drawing.Size(539, 34)
        Me.ForChoosenSubjectsToolStripMenuItem.Text = "Для выделенных предметов"
        '
        'ForChoosenHoursToolStripMenuItem
        '
        Me.ForChoosenHoursToolStripMenuItem.Name = "ForChoosenHoursToolStripMenuItem"
        Me.ForChoosenHoursToolStripMenuItem.Size = New System.Drawing.Size(539, 34)
        Me.ForChoosenHoursToolStripMenuItem.Text = "Для выделенной нагрузки"
        '
        'ThroughTheYearToolStripMenuItem
        '
        Me.ThroughTheYearToolStripMenuItem.Name = "ThroughTheYearToolStripMenuItem"
        Me.ThroughTheYearToolStripMenuItem.Size = New System.Drawing.Size(539, 34)
        Me.ThroughTheYearToolStripMenuItem.Text = "Изменения нагрузки учителей в течение года"
        '
        'ChangeThroughTheYearToolStripMenuItem
        '
        Me.ChangeThroughTheYearToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoursPerWeekToolStripMenuItem, Me.TeachersToolStripMenuItem, Me.NumberOfStudentsToolStripMenuItem})
        Me.ChangeThroughTheYearToolStripMenuItem.Name = "ChangeThroughTheYearToolStripMenuItem"
        Me.ChangeThroughTheYearToolStripMenuItem.Size = New System.Drawing.Size(539, 34)
        Me.ChangeThroughTheYearToolStripMenuItem.Text = "Изменения в течение учебного года"
        Me.ChangeThroughTheYearToolStripMenuItem.Visible = False
        '
        'HoursPerWeekToolStripMenuItem
        '
        Me.HoursPerWeekToolStripMenuItem.Name = "HoursPerWeekToolStripMenuItem"
        Me.HoursPerWeekToolStripMenuItem.Size = New System.Drawing.Size(302, 34)
        Me.HoursPerWeekToolStripMenuItem.Text = "к-ва часов в неделю"
        '
        'TeachersToolStripMenuItem
        '
        Me.TeachersToolStripMenuItem.Name = "TeachersToolStripMenuItem"
        Me.TeachersToolStripMenuItem.Size = New System.Drawing.Size(302, 34)
        Me.TeachersToolStripMenuItem.Text = "нагрузки учителей"
        '
        'NumberOfStudentsToolStripMenuItem
        '
        Me.NumberOfStudentsToolStripMenuItem.Name = "NumberOfStudentsToolStripMenuItem"
        Me.NumberOfStudentsToolStripMenuItem.Size = New System.Drawing.Size(302, 34)
        Me.NumberOfStudentsToolStripMenuItem.Text = "к-ва учеников"
        '
        'ChangeCurThroughTheYearToolStripMenuItem
        '
        Me.ChangeCurThroughTheYearToolStripMenuItem.Name = "ChangeCurThroughTheYearToolStripMenuItem"
        Me.ChangeCurThroughTheYearToolStripMenuItem.Size = New System.Drawing.Size(539, 34)
        Me.ChangeCurThroughTheYearToolStripMenuItem.Text = "Изменения учебного плана в течение года"
        '
        'StudentsMIToolStripMenuItem
        '
        Me.StudentsMIToolStripMenuItem.Name = "StudentsMIToolStripMenuItem"
        Me.StudentsMIToolStripMenuItem.Size = New System.Drawing.Size(228, 33)
        Me.StudentsMIToolStripMenuItem.Text = "Наполняемость групп"
        '
        'MetaGroupsMenuItem
        '
        Me.MetaGroupsMenuItem.Name = "MetaGroupsMenuItem"
        Me.MetaGroupsMenuItem.Size = New System.Drawing.Size(137, 33)
        Me.MetaGroupsMenuItem.Text = "Метагруппы"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurriculaInputToolStripMenuItem, Me.TimeSheetInputToolStripMenuItem, Me.SplittingSchoolGroupToolStripMenuItem, Me.MethaComplexToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(67, 33)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CurriculaInputToolStripMenuItem
        '
        Me.CurriculaInputToolStripMenuItem.Name = "CurriculaInputToolStripMenuItem"
        Me.CurriculaInputToolStripMenuItem.Size = New System.Drawing.Size(330, 34)
        Me.CurriculaInputToolStripMenuItem.Text = "Ввод учебного плана"
        Me.CurriculaInputToolStripMenuItem.Visible = False
        '
        'TimeSheetInputToolStripMenuItem
        '
        Me.TimeSheetInputToolStripMenuItem.Name = "TimeSheetInputToolStripMenuItem"
        Me.TimeSheetInputToolStripMenuItem.Size = New System.Drawing.Size(330, 34)
        Me.TimeSheetInputToolStripMenuItem.Text = "Ввод нагрузки"
        '
        'SplittingSchoolGroupToolStripMenuItem
        '
        Me.SplittingSchoolGroupToolStripMenuItem.Name = "SplittingSchoolGroupToolStripMenuItem"
        Me.SplittingSchoolGroupToolStripMenuItem.Size = New System.Drawing.Size(330, 34)
        Me.SplittingSchoolGroupToolStripMenuItem.Text = "Деление на подгруппы"
        '
        'MethaComplexToolStripMenuItem
        '
        Me.MethaComplexToolStripMenuItem.Name = "MethaComplexToolStripMenuItem"
        Me.MethaComplexToolStripMenuItem.Size = New System.Drawing.Size(330, 34)
        Me.MethaComplexToolStripMenuItem.Text = "Работа с метагруппами"
        '
        'CurriculaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1819, 533)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CurriculaForm"
        Me.Text = "CurriculaForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.InterfaceFlag1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurriculaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InterfaceFlagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents FilterControl1 As FilterControl
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents InterfaceFlag1BindingSource As BindingSource
    Friend WithEvents CurDataSet As AssistantPro.CurDataSet
    Friend WithEvents Button1 As Button
    Friend WithEvents CurriculaDataGridView As AssistantPro.BoundDataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents InterfaceFlagBindingSource As BindingSource
End Class

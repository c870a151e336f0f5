<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(309, 113)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(342, 136)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(327, 76)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "сотрудники"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 257)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(327, 104)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "структурные подразделения"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(895, 136)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(267, 76)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Классы"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(342, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(327, 101)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Численности среди года"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(895, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(267, 81)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "СозданиеКлюча"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(895, 257)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(267, 104)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Поиск предмета"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 136)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(309, 76)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Учебный план"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(342, 417)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(327, 64)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "УчПлан по умолчанию"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 257)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(309, 104)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Главная"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 417)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(309, 64)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Проверка SQL"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(895, 417)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(267, 64)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Форма меню"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(895, 521)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(267, 63)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Лицензии"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 678)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
End Class

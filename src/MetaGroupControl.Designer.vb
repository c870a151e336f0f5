<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MetaGroupControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Subject = New System.Windows.Forms.Label()
        Me.FIO = New System.Windows.Forms.Label()
        Me.NC = New System.Windows.Forms.Label()
        Me.BottomLabel = New System.Windows.Forms.Label()
        Me.RightLabel = New System.Windows.Forms.Label()
        Me.Hours = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Subject, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FIO, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.NC, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BottomLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RightLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Hours, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(300, 88)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Subject
        '
        Me.Subject.AutoSize = True
        Me.Subject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Subject.Location = New System.Drawing.Point(0, 0)
        Me.Subject.Margin = New System.Windows.Forms.Padding(0)
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(224, 30)
        Me.Subject.TabIndex = 0
        Me.Subject.Text = "Предмет"
        Me.Subject.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FIO
        '
        Me.FIO.AutoSize = True
        Me.FIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FIO.Location = New System.Drawing.Point(0, 30)
        Me.FIO.Margin = New System.Windows.Forms.Padding(0)
        Me.FIO.Name = "FIO"
        Me.FIO.Size = New System.Drawing.Size(224, 52)
        Me.FIO.TabIndex = 1
        Me.FIO.Text = "Учитель"
        '
        'NC
        '
        Me.NC.AutoSize = True
        Me.NC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NC.Location = New System.Drawing.Point(224, 30)
        Me.NC.Margin = New System.Windows.Forms.Padding(0)
        Me.NC.Name = "NC"
        Me.NC.Size = New System.Drawing.Size(70, 52)
        Me.NC.TabIndex = 2
        Me.NC.Text = "Дети"
        Me.NC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BottomLabel
        '
        Me.BottomLabel.AutoSize = True
        Me.BottomLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.BottomLabel, 2)
        Me.BottomLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BottomLabel.Location = New System.Drawing.Point(0, 82)
        Me.BottomLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomLabel.Name = "BottomLabel"
        Me.BottomLabel.Size = New System.Drawing.Size(294, 6)
        Me.BottomLabel.TabIndex = 4
        Me.BottomLabel.Text = "."
        '
        'RightLabel
        '
        Me.RightLabel.AutoSize = True
        Me.RightLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RightLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightLabel.Location = New System.Drawing.Point(294, 0)
        Me.RightLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RightLabel.Name = "RightLabel"
        Me.TableLayoutPanel1.SetRowSpan(Me.RightLabel, 2)
        Me.RightLabel.Size = New System.Drawing.Size(6, 82)
        Me.RightLabel.TabIndex = 5
        Me.RightLabel.Text = "."
        '
        'Hours
        '
        Me.Hours.AutoSize = True
        Me.Hours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Hours.Location = New System.Drawing.Point(224, 0)
        Me.Hours.Margin = New System.Windows.Forms.Padding(0)
        Me.Hours.Name = "Hours"
        Me.Hours.Size = New System.Drawing.Size(70, 30)
        Me.Hours.TabIndex = 6
        Me.Hours.Text = "1,00"
        Me.Hours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MetaGroupControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "MetaGroupControl"
        Me.Size = New System.Drawing.Size(300, 88)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Subject As Label
    Friend WithEvents FIO As Label
    Friend WithEvents NC As Label
    Friend WithEvents BottomLabel As Label
    Friend WithEvents RightLabel As Label
    Friend WithEvents Hours As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemplateControl
    Inherits System.Windows.Forms.UserControl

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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lTplName = New System.Windows.Forms.Label()
        Me.pbTplImage = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pbTplImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lTplName, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pbTplImage, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(111, 128)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lTplName
        '
        Me.lTplName.AutoSize = True
        Me.lTplName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lTplName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lTplName.Location = New System.Drawing.Point(3, 90)
        Me.lTplName.Name = "lTplName"
        Me.lTplName.Size = New System.Drawing.Size(105, 38)
        Me.lTplName.TabIndex = 0
        Me.lTplName.Text = "Label1"
        Me.lTplName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbTplImage
        '
        Me.pbTplImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbTplImage.Image = My.Resources.Resources.NoImage
        Me.pbTplImage.Location = New System.Drawing.Point(3, 3)
        Me.pbTplImage.Name = "pbTplImage"
        Me.pbTplImage.Size = New System.Drawing.Size(105, 84)
        Me.pbTplImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbTplImage.TabIndex = 1
        Me.pbTplImage.TabStop = False
        '
        'TemplateControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "TemplateControl"
        Me.Size = New System.Drawing.Size(111, 128)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.pbTplImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lTplName As System.Windows.Forms.Label
    Friend WithEvents pbTplImage As System.Windows.Forms.PictureBox

End Class

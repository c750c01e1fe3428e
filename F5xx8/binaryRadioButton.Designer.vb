<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class binaryRadioButton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rb0Label = New System.Windows.Forms.Label()
        Me.rb1Label = New System.Windows.Forms.Label()
        Me.rb3Label = New System.Windows.Forms.Label()
        Me.rb4Label = New System.Windows.Forms.Label()
        Me.rb5Label = New System.Windows.Forms.Label()
        Me.rb0 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.rb6 = New System.Windows.Forms.RadioButton()
        Me.rb5 = New System.Windows.Forms.RadioButton()
        Me.rb6Label = New System.Windows.Forms.Label()
        Me.rb2Label = New System.Windows.Forms.Label()
        Me.controlLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 48)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28572!))
        Me.TableLayoutPanel1.Controls.Add(Me.rb0Label, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb1Label, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb3Label, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb4Label, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb5Label, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb0, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb1, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb4, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb6Label, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.rb2Label, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.controlLabel, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(220, 48)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'rb0Label
        '
        Me.rb0Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb0Label.AutoSize = True
        Me.rb0Label.Location = New System.Drawing.Point(190, 32)
        Me.rb0Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb0Label.Name = "rb0Label"
        Me.rb0Label.Size = New System.Drawing.Size(25, 13)
        Me.rb0Label.TabIndex = 13
        Me.rb0Label.Text = "Bit0"
        '
        'rb1Label
        '
        Me.rb1Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb1Label.AutoSize = True
        Me.rb1Label.Location = New System.Drawing.Point(158, 32)
        Me.rb1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb1Label.Name = "rb1Label"
        Me.rb1Label.Size = New System.Drawing.Size(25, 13)
        Me.rb1Label.TabIndex = 12
        Me.rb1Label.Text = "Bit1"
        '
        'rb3Label
        '
        Me.rb3Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb3Label.AutoSize = True
        Me.rb3Label.Location = New System.Drawing.Point(96, 32)
        Me.rb3Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb3Label.Name = "rb3Label"
        Me.rb3Label.Size = New System.Drawing.Size(25, 13)
        Me.rb3Label.TabIndex = 10
        Me.rb3Label.Text = "Bit3"
        '
        'rb4Label
        '
        Me.rb4Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb4Label.AutoSize = True
        Me.rb4Label.Location = New System.Drawing.Point(65, 32)
        Me.rb4Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb4Label.Name = "rb4Label"
        Me.rb4Label.Size = New System.Drawing.Size(25, 13)
        Me.rb4Label.TabIndex = 9
        Me.rb4Label.Text = "Bit4"
        '
        'rb5Label
        '
        Me.rb5Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb5Label.AutoSize = True
        Me.rb5Label.Location = New System.Drawing.Point(34, 32)
        Me.rb5Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb5Label.Name = "rb5Label"
        Me.rb5Label.Size = New System.Drawing.Size(25, 13)
        Me.rb5Label.TabIndex = 8
        Me.rb5Label.Text = "Bit5"
        '
        'rb0
        '
        Me.rb0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb0.AutoSize = True
        Me.rb0.Location = New System.Drawing.Point(196, 14)
        Me.rb0.Margin = New System.Windows.Forms.Padding(0)
        Me.rb0.Name = "rb0"
        Me.rb0.Size = New System.Drawing.Size(14, 13)
        Me.rb0.TabIndex = 6
        Me.rb0.TabStop = True
        Me.rb0.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(163, 14)
        Me.rb1.Margin = New System.Windows.Forms.Padding(0)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(14, 13)
        Me.rb1.TabIndex = 5
        Me.rb1.TabStop = True
        Me.rb1.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(132, 14)
        Me.rb2.Margin = New System.Windows.Forms.Padding(0)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(14, 13)
        Me.rb2.TabIndex = 4
        Me.rb2.TabStop = True
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb3.AutoSize = True
        Me.rb3.Location = New System.Drawing.Point(101, 14)
        Me.rb3.Margin = New System.Windows.Forms.Padding(0)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(14, 13)
        Me.rb3.TabIndex = 3
        Me.rb3.TabStop = True
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb4
        '
        Me.rb4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb4.AutoSize = True
        Me.rb4.Location = New System.Drawing.Point(70, 14)
        Me.rb4.Margin = New System.Windows.Forms.Padding(0)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(14, 13)
        Me.rb4.TabIndex = 2
        Me.rb4.TabStop = True
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb6
        '
        Me.rb6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb6.AutoSize = True
        Me.rb6.Location = New System.Drawing.Point(8, 14)
        Me.rb6.Margin = New System.Windows.Forms.Padding(0)
        Me.rb6.Name = "rb6"
        Me.rb6.Size = New System.Drawing.Size(14, 13)
        Me.rb6.TabIndex = 0
        Me.rb6.TabStop = True
        Me.rb6.UseVisualStyleBackColor = True
        '
        'rb5
        '
        Me.rb5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb5.AutoSize = True
        Me.rb5.Location = New System.Drawing.Point(39, 14)
        Me.rb5.Margin = New System.Windows.Forms.Padding(0)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(14, 13)
        Me.rb5.TabIndex = 1
        Me.rb5.TabStop = True
        Me.rb5.UseVisualStyleBackColor = True
        '
        'rb6Label
        '
        Me.rb6Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb6Label.AutoSize = True
        Me.rb6Label.Location = New System.Drawing.Point(3, 32)
        Me.rb6Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb6Label.Name = "rb6Label"
        Me.rb6Label.Size = New System.Drawing.Size(25, 13)
        Me.rb6Label.TabIndex = 7
        Me.rb6Label.Text = "Bit6"
        '
        'rb2Label
        '
        Me.rb2Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rb2Label.AutoSize = True
        Me.rb2Label.Location = New System.Drawing.Point(127, 32)
        Me.rb2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.rb2Label.Name = "rb2Label"
        Me.rb2Label.Size = New System.Drawing.Size(25, 13)
        Me.rb2Label.TabIndex = 11
        Me.rb2Label.Text = "Bit2"
        '
        'controlLabel
        '
        Me.controlLabel.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.controlLabel, 6)
        Me.controlLabel.Location = New System.Drawing.Point(0, 0)
        Me.controlLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.controlLabel.Name = "controlLabel"
        Me.controlLabel.Size = New System.Drawing.Size(72, 12)
        Me.controlLabel.TabIndex = 14
        Me.controlLabel.Text = "Binary Control"
        '
        'binaryRadioButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "binaryRadioButton"
        Me.Size = New System.Drawing.Size(220, 48)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents rb0Label As Label
    Friend WithEvents rb1Label As Label
    Friend WithEvents rb3Label As Label
    Friend WithEvents rb4Label As Label
    Friend WithEvents rb5Label As Label
    Friend WithEvents rb0 As RadioButton
    Friend WithEvents rb1 As RadioButton
    Friend WithEvents rb2 As RadioButton
    Friend WithEvents rb3 As RadioButton
    Friend WithEvents rb4 As RadioButton
    Friend WithEvents rb6 As RadioButton
    Friend WithEvents rb5 As RadioButton
    Friend WithEvents rb6Label As Label
    Friend WithEvents rb2Label As Label
    Friend WithEvents controlLabel As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ToolStripMove
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.XTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.YTextBox = New System.Windows.Forms.TextBox()
        Me.MoveBT = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NameTB = New System.Windows.Forms.TextBox()
        Me.Positions = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'XTextBox
        '
        Me.XTextBox.Location = New System.Drawing.Point(53, 5)
        Me.XTextBox.Name = "x"
        Me.XTextBox.Size = New System.Drawing.Size(100, 20)
        Me.XTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "x"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "y"
        '
        'YTextBox
        '
        Me.YTextBox.Location = New System.Drawing.Point(53, 31)
        Me.YTextBox.Name = "y"
        Me.YTextBox.Size = New System.Drawing.Size(100, 20)
        Me.YTextBox.TabIndex = 2
        '
        'MoveBT
        '
        Me.MoveBT.Location = New System.Drawing.Point(53, 92)
        Me.MoveBT.Name = "MoveBT"
        Me.MoveBT.Size = New System.Drawing.Size(75, 23)
        Me.MoveBT.TabIndex = 4
        Me.MoveBT.Text = "Move"
        Me.MoveBT.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Name"
        '
        'NameTB
        '
        Me.NameTB.Location = New System.Drawing.Point(53, 57)
        Me.NameTB.Name = "NameTB"
        Me.NameTB.Size = New System.Drawing.Size(100, 20)
        Me.NameTB.TabIndex = 5
        '
        'Positions
        '
        Me.Positions.Location = New System.Drawing.Point(53, 121)
        Me.Positions.Name = "Positions"
        Me.Positions.Size = New System.Drawing.Size(75, 23)
        Me.Positions.TabIndex = 7
        Me.Positions.Text = "Positions"
        Me.Positions.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(53, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Move All"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(53, 179)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Test"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ToolStripMove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Positions)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NameTB)
        Me.Controls.Add(Me.MoveBT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.YTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.XTextBox)
        Me.Name = "ToolStripMove"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents YTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MoveBT As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NameTB As System.Windows.Forms.TextBox
    Protected Friend WithEvents Positions As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class

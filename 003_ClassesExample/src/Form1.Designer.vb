<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.button6 = New System.Windows.Forms.Button
        Me.label6 = New System.Windows.Forms.Label
        Me.button5 = New System.Windows.Forms.Button
        Me.label5 = New System.Windows.Forms.Label
        Me.button4 = New System.Windows.Forms.Button
        Me.label4 = New System.Windows.Forms.Label
        Me.button3 = New System.Windows.Forms.Button
        Me.label3 = New System.Windows.Forms.Label
        Me.button2 = New System.Windows.Forms.Button
        Me.label2 = New System.Windows.Forms.Label
        Me.button1 = New System.Windows.Forms.Button
        Me.label1 = New System.Windows.Forms.Label
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(311, 157)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(75, 23)
        Me.button6.TabIndex = 18
        Me.button6.Text = "Go"
        Me.button6.UseVisualStyleBackColor = True
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(392, 160)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(87, 13)
        Me.label6.TabIndex = 24
        Me.label6.Text = "Class inheritance"
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(311, 128)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(75, 23)
        Me.button5.TabIndex = 17
        Me.button5.Text = "Go"
        Me.button5.UseVisualStyleBackColor = True
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(392, 131)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(73, 13)
        Me.label5.TabIndex = 23
        Me.label5.Text = "Set a property"
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(311, 99)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(75, 23)
        Me.button4.TabIndex = 16
        Me.button4.Text = "Go"
        Me.button4.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(392, 102)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(102, 13)
        Me.label4.TabIndex = 22
        Me.label4.Text = "Call  a static method"
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(311, 70)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(75, 23)
        Me.button3.TabIndex = 15
        Me.button3.Text = "Go"
        Me.button3.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(392, 73)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(98, 13)
        Me.label3.TabIndex = 21
        Me.label3.Text = "Call a class method"
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(311, 41)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 23)
        Me.button2.TabIndex = 14
        Me.button2.Text = "Go"
        Me.button2.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(392, 44)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(206, 13)
        Me.label2.TabIndex = 20
        Me.label2.Text = "Create an object using custom constructor"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(311, 12)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 13
        Me.button1.Text = "Go"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(392, 15)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(85, 13)
        Me.label1.TabIndex = 19
        Me.label1.Text = "Create an object"
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(24, 12)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(281, 268)
        Me.textBox1.TabIndex = 25
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 292)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.textBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VB classes, methods, fields and properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button6 As System.Windows.Forms.Button
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents button4 As System.Windows.Forms.Button
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents textBox1 As System.Windows.Forms.TextBox

End Class

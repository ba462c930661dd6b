<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer = Nothing

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso (Not components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Windows Form Designer generated code"

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.button9 = New System.Windows.Forms.Button()
        Me.label9 = New System.Windows.Forms.Label()
        Me.button8 = New System.Windows.Forms.Button()
        Me.label8 = New System.Windows.Forms.Label()
        Me.button7 = New System.Windows.Forms.Button()
        Me.label7 = New System.Windows.Forms.Label()
        Me.button6 = New System.Windows.Forms.Button()
        Me.label6 = New System.Windows.Forms.Label()
        Me.button5 = New System.Windows.Forms.Button()
        Me.label5 = New System.Windows.Forms.Label()
        Me.button4 = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.button2 = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(295, 242)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(75, 23)
        Me.button9.TabIndex = 27
        Me.button9.Text = "Go"
        Me.button9.UseVisualStyleBackColor = True
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(376, 244)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(84, 13)
        Me.label9.TabIndex = 36
        Me.label9.Text = "Sort descending"
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(295, 213)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(75, 23)
        Me.button8.TabIndex = 26
        Me.button8.Text = "Go"
        Me.button8.UseVisualStyleBackColor = True
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(376, 215)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(78, 13)
        Me.label8.TabIndex = 35
        Me.label8.Text = "Sort ascending"
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(295, 184)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(75, 23)
        Me.button7.TabIndex = 25
        Me.button7.Text = "Go"
        Me.button7.UseVisualStyleBackColor = True
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(376, 186)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(72, 13)
        Me.label7.TabIndex = 34
        Me.label7.Text = "List of objects"
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(295, 126)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(75, 23)
        Me.button6.TabIndex = 23
        Me.button6.Text = "Go"
        Me.button6.UseVisualStyleBackColor = True
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(376, 128)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(207, 13)
        Me.label6.TabIndex = 32
        Me.label6.Text = "Select all where condition (ex. 200<x<500)"
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(295, 68)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(75, 23)
        Me.button5.TabIndex = 21
        Me.button5.Text = "Go"
        Me.button5.UseVisualStyleBackColor = True
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(376, 70)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(73, 13)
        Me.label5.TabIndex = 30
        Me.label5.Text = "Insert at index"
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(295, 97)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(75, 23)
        Me.button4.TabIndex = 22
        Me.button4.Text = "Go"
        Me.button4.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(376, 99)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(76, 13)
        Me.label4.TabIndex = 31
        Me.label4.Text = "Delete from list"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(295, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Go"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(376, 41)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(53, 13)
        Me.label3.TabIndex = 29
        Me.label3.Text = "Add to list"
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(295, 155)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 23)
        Me.button2.TabIndex = 24
        Me.button2.Text = "Go"
        Me.button2.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(376, 157)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(154, 13)
        Me.label2.TabIndex = 33
        Me.label2.Text = "Reverse list, min, max, average"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(295, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(376, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(75, 13)
        Me.label1.TabIndex = 28
        Me.label1.Text = "List of integers"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(279, 352)
        Me.TextBox1.TabIndex = 37
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 375)
        Me.Controls.Add(Me.button9)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.button8)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.button7)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VB List example"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Private WithEvents button9 As Button
    Private WithEvents label9 As Label
    Private WithEvents button8 As Button
    Private WithEvents label8 As Label
    Private WithEvents button7 As Button
    Private WithEvents label7 As Label
    Private WithEvents button6 As Button
    Private WithEvents label6 As Label
    Private WithEvents button5 As Button
    Private WithEvents label5 As Label
    Private WithEvents button4 As Button
    Private WithEvents label4 As Label
    Private WithEvents Button3 As Button
    Private WithEvents label3 As Label
    Private WithEvents button2 As Button
    Private WithEvents label2 As Label
    Private WithEvents Button1 As Button
    Private WithEvents label1 As Label
    Private WithEvents TextBox1 As TextBox
End Class

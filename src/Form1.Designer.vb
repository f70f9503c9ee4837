<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.RectangleBox = New System.Windows.Forms.GroupBox()
        Me.RectCalculate = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RectPeriText = New System.Windows.Forms.TextBox()
        Me.RectAreaText = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RectWidthText = New System.Windows.Forms.TextBox()
        Me.RectLengthText = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TriCalculate = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TriAreaText = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TriHeightText = New System.Windows.Forms.TextBox()
        Me.TriBaseText = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CircCalculate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CircCircText = New System.Windows.Forms.TextBox()
        Me.CircAreaText = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CircRadiusText = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TrapB2Text = New System.Windows.Forms.TextBox()
        Me.TrapCalculate = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TrapAreaText = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TrapHeightText = New System.Windows.Forms.TextBox()
        Me.TrapB1Text = New System.Windows.Forms.TextBox()
        Me.RectangleBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'RectangleBox
        '
        Me.RectangleBox.BackColor = System.Drawing.Color.Salmon
        Me.RectangleBox.Controls.Add(Me.RectCalculate)
        Me.RectangleBox.Controls.Add(Me.Label4)
        Me.RectangleBox.Controls.Add(Me.Label3)
        Me.RectangleBox.Controls.Add(Me.RectPeriText)
        Me.RectangleBox.Controls.Add(Me.RectAreaText)
        Me.RectangleBox.Controls.Add(Me.Label2)
        Me.RectangleBox.Controls.Add(Me.Label1)
        Me.RectangleBox.Controls.Add(Me.RectWidthText)
        Me.RectangleBox.Controls.Add(Me.RectLengthText)
        Me.RectangleBox.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RectangleBox.Location = New System.Drawing.Point(13, 13)
        Me.RectangleBox.Name = "RectangleBox"
        Me.RectangleBox.Size = New System.Drawing.Size(204, 213)
        Me.RectangleBox.TabIndex = 0
        Me.RectangleBox.TabStop = False
        Me.RectangleBox.Text = "Rectangle"
        '
        'RectCalculate
        '
        Me.RectCalculate.Location = New System.Drawing.Point(115, 71)
        Me.RectCalculate.Name = "RectCalculate"
        Me.RectCalculate.Size = New System.Drawing.Size(85, 82)
        Me.RectCalculate.TabIndex = 8
        Me.RectCalculate.Text = "Calculate"
        Me.RectCalculate.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Perimeter:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Area:"
        '
        'RectPeriText
        '
        Me.RectPeriText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RectPeriText.Location = New System.Drawing.Point(9, 179)
        Me.RectPeriText.Name = "RectPeriText"
        Me.RectPeriText.ReadOnly = True
        Me.RectPeriText.Size = New System.Drawing.Size(100, 20)
        Me.RectPeriText.TabIndex = 5
        '
        'RectAreaText
        '
        Me.RectAreaText.Location = New System.Drawing.Point(9, 132)
        Me.RectAreaText.Name = "RectAreaText"
        Me.RectAreaText.ReadOnly = True
        Me.RectAreaText.Size = New System.Drawing.Size(100, 21)
        Me.RectAreaText.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Width:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Length:"
        '
        'RectWidthText
        '
        Me.RectWidthText.Location = New System.Drawing.Point(7, 71)
        Me.RectWidthText.Name = "RectWidthText"
        Me.RectWidthText.Size = New System.Drawing.Size(100, 21)
        Me.RectWidthText.TabIndex = 1
        '
        'RectLengthText
        '
        Me.RectLengthText.Location = New System.Drawing.Point(7, 32)
        Me.RectLengthText.Name = "RectLengthText"
        Me.RectLengthText.Size = New System.Drawing.Size(100, 21)
        Me.RectLengthText.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Salmon
        Me.GroupBox1.Controls.Add(Me.TriCalculate)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TriAreaText)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TriHeightText)
        Me.GroupBox1.Controls.Add(Me.TriBaseText)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(223, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(204, 213)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Triangle"
        '
        'TriCalculate
        '
        Me.TriCalculate.Location = New System.Drawing.Point(115, 71)
        Me.TriCalculate.Name = "TriCalculate"
        Me.TriCalculate.Size = New System.Drawing.Size(85, 82)
        Me.TriCalculate.TabIndex = 8
        Me.TriCalculate.Text = "Calculate"
        Me.TriCalculate.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Area:"
        '
        'TriAreaText
        '
        Me.TriAreaText.Location = New System.Drawing.Point(9, 132)
        Me.TriAreaText.Name = "TriAreaText"
        Me.TriAreaText.ReadOnly = True
        Me.TriAreaText.Size = New System.Drawing.Size(100, 21)
        Me.TriAreaText.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Height:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Base:"
        '
        'TriHeightText
        '
        Me.TriHeightText.Location = New System.Drawing.Point(7, 71)
        Me.TriHeightText.Name = "TriHeightText"
        Me.TriHeightText.Size = New System.Drawing.Size(100, 21)
        Me.TriHeightText.TabIndex = 1
        '
        'TriBaseText
        '
        Me.TriBaseText.Location = New System.Drawing.Point(7, 32)
        Me.TriBaseText.Name = "TriBaseText"
        Me.TriBaseText.Size = New System.Drawing.Size(100, 21)
        Me.TriBaseText.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Salmon
        Me.GroupBox2.Controls.Add(Me.CircCalculate)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.CircCircText)
        Me.GroupBox2.Controls.Add(Me.CircAreaText)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.CircRadiusText)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 232)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(204, 213)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Circle"
        '
        'CircCalculate
        '
        Me.CircCalculate.Location = New System.Drawing.Point(115, 71)
        Me.CircCalculate.Name = "CircCalculate"
        Me.CircCalculate.Size = New System.Drawing.Size(85, 82)
        Me.CircCalculate.TabIndex = 8
        Me.CircCalculate.Text = "Calculate"
        Me.CircCalculate.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Circumference:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Area:"
        '
        'CircCircText
        '
        Me.CircCircText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CircCircText.Location = New System.Drawing.Point(9, 179)
        Me.CircCircText.Name = "CircCircText"
        Me.CircCircText.ReadOnly = True
        Me.CircCircText.Size = New System.Drawing.Size(100, 20)
        Me.CircCircText.TabIndex = 5
        '
        'CircAreaText
        '
        Me.CircAreaText.Location = New System.Drawing.Point(9, 132)
        Me.CircAreaText.Name = "CircAreaText"
        Me.CircAreaText.ReadOnly = True
        Me.CircAreaText.Size = New System.Drawing.Size(100, 21)
        Me.CircAreaText.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 16)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Radius:"
        '
        'CircRadiusText
        '
        Me.CircRadiusText.Location = New System.Drawing.Point(7, 71)
        Me.CircRadiusText.Name = "CircRadiusText"
        Me.CircRadiusText.Size = New System.Drawing.Size(100, 21)
        Me.CircRadiusText.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Salmon
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TrapB2Text)
        Me.GroupBox3.Controls.Add(Me.TrapCalculate)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TrapAreaText)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TrapHeightText)
        Me.GroupBox3.Controls.Add(Me.TrapB1Text)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(223, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(204, 213)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Trapezoid"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(95, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Base2:"
        '
        'TrapB2Text
        '
        Me.TrapB2Text.Location = New System.Drawing.Point(98, 32)
        Me.TrapB2Text.Name = "TrapB2Text"
        Me.TrapB2Text.Size = New System.Drawing.Size(87, 21)
        Me.TrapB2Text.TabIndex = 9
        '
        'TrapCalculate
        '
        Me.TrapCalculate.Location = New System.Drawing.Point(115, 71)
        Me.TrapCalculate.Name = "TrapCalculate"
        Me.TrapCalculate.Size = New System.Drawing.Size(85, 82)
        Me.TrapCalculate.TabIndex = 8
        Me.TrapCalculate.Text = "Calculate"
        Me.TrapCalculate.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Area:"
        '
        'TrapAreaText
        '
        Me.TrapAreaText.Location = New System.Drawing.Point(9, 132)
        Me.TrapAreaText.Name = "TrapAreaText"
        Me.TrapAreaText.ReadOnly = True
        Me.TrapAreaText.Size = New System.Drawing.Size(100, 21)
        Me.TrapAreaText.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Height:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 16)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Base1:"
        '
        'TrapHeightText
        '
        Me.TrapHeightText.Location = New System.Drawing.Point(7, 71)
        Me.TrapHeightText.Name = "TrapHeightText"
        Me.TrapHeightText.Size = New System.Drawing.Size(100, 21)
        Me.TrapHeightText.TabIndex = 1
        '
        'TrapB1Text
        '
        Me.TrapB1Text.Location = New System.Drawing.Point(7, 32)
        Me.TrapB1Text.Name = "TrapB1Text"
        Me.TrapB1Text.Size = New System.Drawing.Size(85, 21)
        Me.TrapB1Text.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tomato
        Me.ClientSize = New System.Drawing.Size(439, 452)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RectangleBox)
        Me.Name = "Form1"
        Me.Text = "Alex's Wacky Shape Calculator"
        Me.RectangleBox.ResumeLayout(False)
        Me.RectangleBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RectangleBox As GroupBox
    Friend WithEvents RectCalculate As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents RectPeriText As TextBox
    Friend WithEvents RectAreaText As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RectWidthText As TextBox
    Friend WithEvents RectLengthText As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TriCalculate As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents TriAreaText As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TriHeightText As TextBox
    Friend WithEvents TriBaseText As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CircCalculate As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents CircCircText As TextBox
    Friend WithEvents CircAreaText As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents CircRadiusText As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TrapB2Text As TextBox
    Friend WithEvents TrapCalculate As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents TrapAreaText As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TrapHeightText As TextBox
    Friend WithEvents TrapB1Text As TextBox
End Class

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
        Me.txtLargestInt32 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLargestInt64 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLightYears = New System.Windows.Forms.TextBox()
        Me.txtInches = New System.Windows.Forms.TextBox()
        Me.btnToInches = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtTicksBigInteger = New System.Windows.Forms.TextBox()
        Me.txtTicksInt64 = New System.Windows.Forms.TextBox()
        Me.txtRandomInt32 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDifference = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtLargestInt32
        '
        Me.txtLargestInt32.Location = New System.Drawing.Point(110, 38)
        Me.txtLargestInt32.Name = "txtLargestInt32"
        Me.txtLargestInt32.Size = New System.Drawing.Size(236, 20)
        Me.txtLargestInt32.TabIndex = 0
        Me.txtLargestInt32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Int32.MaxValue"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Int64.MaxValue"
        '
        'txtLargestInt64
        '
        Me.txtLargestInt64.Location = New System.Drawing.Point(110, 65)
        Me.txtLargestInt64.Name = "txtLargestInt64"
        Me.txtLargestInt64.Size = New System.Drawing.Size(236, 20)
        Me.txtLargestInt64.TabIndex = 3
        Me.txtLargestInt64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(133, 167)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Compare"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Light Years"
        '
        'txtLightYears
        '
        Me.txtLightYears.Location = New System.Drawing.Point(99, 131)
        Me.txtLightYears.Name = "txtLightYears"
        Me.txtLightYears.Size = New System.Drawing.Size(53, 20)
        Me.txtLightYears.TabIndex = 6
        Me.txtLightYears.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInches
        '
        Me.txtInches.Location = New System.Drawing.Point(99, 157)
        Me.txtInches.Name = "txtInches"
        Me.txtInches.Size = New System.Drawing.Size(236, 20)
        Me.txtInches.TabIndex = 7
        Me.txtInches.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnToInches
        '
        Me.btnToInches.Location = New System.Drawing.Point(168, 129)
        Me.btnToInches.Name = "btnToInches"
        Me.btnToInches.Size = New System.Drawing.Size(78, 23)
        Me.btnToInches.TabIndex = 8
        Me.btnToInches.Text = "convert"
        Me.btnToInches.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDifference)
        Me.GroupBox1.Controls.Add(Me.txtTicksBigInteger)
        Me.GroupBox1.Controls.Add(Me.txtTicksInt64)
        Me.GroupBox1.Controls.Add(Me.txtRandomInt32)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(341, 217)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Performance Comparison"
        '
        'txtTicksBigInteger
        '
        Me.txtTicksBigInteger.Location = New System.Drawing.Point(136, 125)
        Me.txtTicksBigInteger.Name = "txtTicksBigInteger"
        Me.txtTicksBigInteger.Size = New System.Drawing.Size(102, 20)
        Me.txtTicksBigInteger.TabIndex = 12
        '
        'txtTicksInt64
        '
        Me.txtTicksInt64.Location = New System.Drawing.Point(13, 125)
        Me.txtTicksInt64.Name = "txtTicksInt64"
        Me.txtTicksInt64.Size = New System.Drawing.Size(105, 20)
        Me.txtTicksInt64.TabIndex = 11
        '
        'txtRandomInt32
        '
        Me.txtRandomInt32.Location = New System.Drawing.Point(169, 34)
        Me.txtRandomInt32.Name = "txtRandomInt32"
        Me.txtRandomInt32.Size = New System.Drawing.Size(152, 20)
        Me.txtRandomInt32.TabIndex = 10
        Me.txtRandomInt32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(133, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "BigInteger Ticks"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Int64 Ticks"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(78, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Elapsed Time for 500 Million Additions"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Randomly Selected Int32 Value"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(54, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Inches"
        '
        'txtDifference
        '
        Me.txtDifference.Location = New System.Drawing.Point(254, 125)
        Me.txtDifference.Name = "txtDifference"
        Me.txtDifference.Size = New System.Drawing.Size(73, 20)
        Me.txtDifference.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(251, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Difference"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 448)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnToInches)
        Me.Controls.Add(Me.txtInches)
        Me.Controls.Add(Me.txtLightYears)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLargestInt64)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtLargestInt32)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BigInteger"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLargestInt32 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLargestInt64 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLightYears As System.Windows.Forms.TextBox
    Friend WithEvents txtInches As System.Windows.Forms.TextBox
    Friend WithEvents btnToInches As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTicksBigInteger As System.Windows.Forms.TextBox
    Friend WithEvents txtTicksInt64 As System.Windows.Forms.TextBox
    Friend WithEvents txtRandomInt32 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDifference As System.Windows.Forms.TextBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.radMult1 = New System.Windows.Forms.RadioButton
        Me.radMult2 = New System.Windows.Forms.RadioButton
        Me.radMult3 = New System.Windows.Forms.RadioButton
        Me.radMult4 = New System.Windows.Forms.RadioButton
        Me.radMult5 = New System.Windows.Forms.RadioButton
        Me.radMult6 = New System.Windows.Forms.RadioButton
        Me.radMult7 = New System.Windows.Forms.RadioButton
        Me.radMult8 = New System.Windows.Forms.RadioButton
        Me.radMult9 = New System.Windows.Forms.RadioButton
        Me.radMult10 = New System.Windows.Forms.RadioButton
        Me.radMult11 = New System.Windows.Forms.RadioButton
        Me.radMult12 = New System.Windows.Forms.RadioButton
        Me.btnGo = New System.Windows.Forms.Button
        Me.radRandom = New System.Windows.Forms.RadioButton
        Me.btnPractice = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'radMult1
        '
        Me.radMult1.AutoSize = True
        Me.radMult1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult1.Location = New System.Drawing.Point(324, 121)
        Me.radMult1.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult1.Name = "radMult1"
        Me.radMult1.Size = New System.Drawing.Size(117, 20)
        Me.radMult1.TabIndex = 0
        Me.radMult1.TabStop = True
        Me.radMult1.Text = "Multiples of 1"
        Me.radMult1.UseVisualStyleBackColor = True
        '
        'radMult2
        '
        Me.radMult2.AutoSize = True
        Me.radMult2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult2.Location = New System.Drawing.Point(324, 141)
        Me.radMult2.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult2.Name = "radMult2"
        Me.radMult2.Size = New System.Drawing.Size(117, 20)
        Me.radMult2.TabIndex = 1
        Me.radMult2.TabStop = True
        Me.radMult2.Text = "Multiples of 2"
        Me.radMult2.UseVisualStyleBackColor = True
        '
        'radMult3
        '
        Me.radMult3.AutoSize = True
        Me.radMult3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult3.Location = New System.Drawing.Point(324, 162)
        Me.radMult3.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult3.Name = "radMult3"
        Me.radMult3.Size = New System.Drawing.Size(117, 20)
        Me.radMult3.TabIndex = 2
        Me.radMult3.TabStop = True
        Me.radMult3.Text = "Multiples of 3"
        Me.radMult3.UseVisualStyleBackColor = True
        '
        'radMult4
        '
        Me.radMult4.AutoSize = True
        Me.radMult4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult4.Location = New System.Drawing.Point(324, 183)
        Me.radMult4.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult4.Name = "radMult4"
        Me.radMult4.Size = New System.Drawing.Size(117, 20)
        Me.radMult4.TabIndex = 3
        Me.radMult4.TabStop = True
        Me.radMult4.Text = "Multiples of 4"
        Me.radMult4.UseVisualStyleBackColor = True
        '
        'radMult5
        '
        Me.radMult5.AutoSize = True
        Me.radMult5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult5.Location = New System.Drawing.Point(324, 204)
        Me.radMult5.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult5.Name = "radMult5"
        Me.radMult5.Size = New System.Drawing.Size(117, 20)
        Me.radMult5.TabIndex = 4
        Me.radMult5.TabStop = True
        Me.radMult5.Text = "Multiples of 5"
        Me.radMult5.UseVisualStyleBackColor = True
        '
        'radMult6
        '
        Me.radMult6.AutoSize = True
        Me.radMult6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult6.Location = New System.Drawing.Point(324, 225)
        Me.radMult6.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult6.Name = "radMult6"
        Me.radMult6.Size = New System.Drawing.Size(117, 20)
        Me.radMult6.TabIndex = 5
        Me.radMult6.TabStop = True
        Me.radMult6.Text = "Multiples of 6"
        Me.radMult6.UseVisualStyleBackColor = True
        '
        'radMult7
        '
        Me.radMult7.AutoSize = True
        Me.radMult7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult7.Location = New System.Drawing.Point(324, 246)
        Me.radMult7.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult7.Name = "radMult7"
        Me.radMult7.Size = New System.Drawing.Size(117, 20)
        Me.radMult7.TabIndex = 6
        Me.radMult7.TabStop = True
        Me.radMult7.Text = "Multiples of 7"
        Me.radMult7.UseVisualStyleBackColor = True
        '
        'radMult8
        '
        Me.radMult8.AutoSize = True
        Me.radMult8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult8.Location = New System.Drawing.Point(324, 268)
        Me.radMult8.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult8.Name = "radMult8"
        Me.radMult8.Size = New System.Drawing.Size(117, 20)
        Me.radMult8.TabIndex = 7
        Me.radMult8.TabStop = True
        Me.radMult8.Text = "Multiples of 8"
        Me.radMult8.UseVisualStyleBackColor = True
        '
        'radMult9
        '
        Me.radMult9.AutoSize = True
        Me.radMult9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult9.Location = New System.Drawing.Point(324, 289)
        Me.radMult9.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult9.Name = "radMult9"
        Me.radMult9.Size = New System.Drawing.Size(117, 20)
        Me.radMult9.TabIndex = 8
        Me.radMult9.TabStop = True
        Me.radMult9.Text = "Multiples of 9"
        Me.radMult9.UseVisualStyleBackColor = True
        '
        'radMult10
        '
        Me.radMult10.AutoSize = True
        Me.radMult10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult10.Location = New System.Drawing.Point(324, 310)
        Me.radMult10.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult10.Name = "radMult10"
        Me.radMult10.Size = New System.Drawing.Size(125, 20)
        Me.radMult10.TabIndex = 9
        Me.radMult10.TabStop = True
        Me.radMult10.Text = "Multiples of 10"
        Me.radMult10.UseVisualStyleBackColor = True
        '
        'radMult11
        '
        Me.radMult11.AutoSize = True
        Me.radMult11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult11.Location = New System.Drawing.Point(324, 331)
        Me.radMult11.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult11.Name = "radMult11"
        Me.radMult11.Size = New System.Drawing.Size(125, 20)
        Me.radMult11.TabIndex = 10
        Me.radMult11.TabStop = True
        Me.radMult11.Text = "Multiples of 11"
        Me.radMult11.UseVisualStyleBackColor = True
        '
        'radMult12
        '
        Me.radMult12.AutoSize = True
        Me.radMult12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radMult12.Location = New System.Drawing.Point(324, 352)
        Me.radMult12.Margin = New System.Windows.Forms.Padding(2)
        Me.radMult12.Name = "radMult12"
        Me.radMult12.Size = New System.Drawing.Size(125, 20)
        Me.radMult12.TabIndex = 11
        Me.radMult12.TabStop = True
        Me.radMult12.Text = "Multiples of 12"
        Me.radMult12.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Transparent
        Me.btnGo.BackgroundImage = My.Resources.Resources.multButton1
        Me.btnGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGo.FlatAppearance.BorderSize = 0
        Me.btnGo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnGo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGo.Location = New System.Drawing.Point(481, 369)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(75, 30)
        Me.btnGo.TabIndex = 12
        Me.btnGo.Text = "Get Started"
        Me.btnGo.UseVisualStyleBackColor = False
        '
        'radRandom
        '
        Me.radRandom.AutoSize = True
        Me.radRandom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radRandom.Location = New System.Drawing.Point(324, 373)
        Me.radRandom.Margin = New System.Windows.Forms.Padding(2)
        Me.radRandom.Name = "radRandom"
        Me.radRandom.Size = New System.Drawing.Size(84, 20)
        Me.radRandom.TabIndex = 13
        Me.radRandom.TabStop = True
        Me.radRandom.Text = "Random"
        Me.radRandom.UseVisualStyleBackColor = True
        '
        'btnPractice
        '
        Me.btnPractice.BackColor = System.Drawing.Color.Transparent
        Me.btnPractice.BackgroundImage = My.Resources.Resources.multButton1
        Me.btnPractice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnPractice.FlatAppearance.BorderSize = 0
        Me.btnPractice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPractice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPractice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPractice.Location = New System.Drawing.Point(481, 331)
        Me.btnPractice.Name = "btnPractice"
        Me.btnPractice.Size = New System.Drawing.Size(75, 30)
        Me.btnPractice.TabIndex = 14
        Me.btnPractice.Text = "Practice"
        Me.btnPractice.UseVisualStyleBackColor = False
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.multMenu
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(598, 423)
        Me.Controls.Add(Me.btnPractice)
        Me.Controls.Add(Me.radRandom)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.radMult12)
        Me.Controls.Add(Me.radMult11)
        Me.Controls.Add(Me.radMult10)
        Me.Controls.Add(Me.radMult9)
        Me.Controls.Add(Me.radMult8)
        Me.Controls.Add(Me.radMult7)
        Me.Controls.Add(Me.radMult6)
        Me.Controls.Add(Me.radMult5)
        Me.Controls.Add(Me.radMult4)
        Me.Controls.Add(Me.radMult3)
        Me.Controls.Add(Me.radMult2)
        Me.Controls.Add(Me.radMult1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMenu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multiplication Main Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radMult1 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult2 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult3 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult4 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult5 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult6 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult7 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult8 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult9 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult10 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult11 As System.Windows.Forms.RadioButton
    Friend WithEvents radMult12 As System.Windows.Forms.RadioButton
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents radRandom As System.Windows.Forms.RadioButton
    Friend WithEvents btnPractice As System.Windows.Forms.Button
End Class

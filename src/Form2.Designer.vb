<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.s0 = New System.Windows.Forms.CheckBox()
        Me.s1 = New System.Windows.Forms.CheckBox()
        Me.s2 = New System.Windows.Forms.CheckBox()
        Me.s3 = New System.Windows.Forms.CheckBox()
        Me.s4 = New System.Windows.Forms.CheckBox()
        Me.s5 = New System.Windows.Forms.CheckBox()
        Me.s6 = New System.Windows.Forms.CheckBox()
        Me.s8 = New System.Windows.Forms.CheckBox()
        Me.s9 = New System.Windows.Forms.CheckBox()
        Me.s10 = New System.Windows.Forms.CheckBox()
        Me.s12 = New System.Windows.Forms.CheckBox()
        Me.s13 = New System.Windows.Forms.CheckBox()
        Me.s14 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        's0
        '
        Me.s0.AutoSize = True
        Me.s0.Checked = True
        Me.s0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.s0.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s0.Location = New System.Drawing.Point(90, 40)
        Me.s0.Name = "s0"
        Me.s0.Size = New System.Drawing.Size(18, 17)
        Me.s0.TabIndex = 0
        Me.s0.UseVisualStyleBackColor = True
        '
        's1
        '
        Me.s1.AutoSize = True
        Me.s1.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s1.Location = New System.Drawing.Point(90, 120)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(18, 17)
        Me.s1.TabIndex = 0
        Me.s1.UseVisualStyleBackColor = True
        '
        's2
        '
        Me.s2.AutoSize = True
        Me.s2.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s2.Location = New System.Drawing.Point(90, 197)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(18, 17)
        Me.s2.TabIndex = 0
        Me.s2.UseVisualStyleBackColor = True
        '
        's3
        '
        Me.s3.AutoSize = True
        Me.s3.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s3.Location = New System.Drawing.Point(90, 274)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(18, 17)
        Me.s3.TabIndex = 0
        Me.s3.UseVisualStyleBackColor = True
        '
        's4
        '
        Me.s4.AutoSize = True
        Me.s4.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s4.Location = New System.Drawing.Point(90, 354)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(18, 17)
        Me.s4.TabIndex = 0
        Me.s4.UseVisualStyleBackColor = True
        '
        's5
        '
        Me.s5.AutoSize = True
        Me.s5.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s5.Location = New System.Drawing.Point(237, 40)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(18, 17)
        Me.s5.TabIndex = 0
        Me.s5.UseVisualStyleBackColor = True
        '
        's6
        '
        Me.s6.AutoSize = True
        Me.s6.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s6.Location = New System.Drawing.Point(237, 120)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(18, 17)
        Me.s6.TabIndex = 0
        Me.s6.UseVisualStyleBackColor = True
        '
        's8
        '
        Me.s8.AutoSize = True
        Me.s8.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s8.Location = New System.Drawing.Point(237, 197)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(18, 17)
        Me.s8.TabIndex = 0
        Me.s8.UseVisualStyleBackColor = True
        '
        's9
        '
        Me.s9.AutoSize = True
        Me.s9.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s9.Location = New System.Drawing.Point(237, 274)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(18, 17)
        Me.s9.TabIndex = 0
        Me.s9.UseVisualStyleBackColor = True
        '
        's10
        '
        Me.s10.AutoSize = True
        Me.s10.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s10.Location = New System.Drawing.Point(237, 354)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(18, 17)
        Me.s10.TabIndex = 0
        Me.s10.UseVisualStyleBackColor = True
        '
        's12
        '
        Me.s12.AutoSize = True
        Me.s12.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s12.Location = New System.Drawing.Point(386, 40)
        Me.s12.Name = "s12"
        Me.s12.Size = New System.Drawing.Size(18, 17)
        Me.s12.TabIndex = 0
        Me.s12.UseVisualStyleBackColor = True
        '
        's13
        '
        Me.s13.AutoSize = True
        Me.s13.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s13.Location = New System.Drawing.Point(386, 120)
        Me.s13.Name = "s13"
        Me.s13.Size = New System.Drawing.Size(18, 17)
        Me.s13.TabIndex = 0
        Me.s13.UseVisualStyleBackColor = True
        '
        's14
        '
        Me.s14.AutoSize = True
        Me.s14.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.s14.Location = New System.Drawing.Point(386, 197)
        Me.s14.Name = "s14"
        Me.s14.Size = New System.Drawing.Size(18, 17)
        Me.s14.TabIndex = 0
        Me.s14.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(12, 540)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(174, 54)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "変更を破棄する"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(262, 540)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 54)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "変更を適応する"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._0
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._1
        Me.PictureBox2.Location = New System.Drawing.Point(12, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources._2
        Me.PictureBox3.Location = New System.Drawing.Point(12, 168)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources._3
        Me.PictureBox4.Location = New System.Drawing.Point(12, 246)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources._4
        Me.PictureBox5.Location = New System.Drawing.Point(12, 324)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources._5
        Me.PictureBox6.Location = New System.Drawing.Point(159, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources._6
        Me.PictureBox7.Location = New System.Drawing.Point(159, 90)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources._8
        Me.PictureBox8.Location = New System.Drawing.Point(159, 168)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources._9
        Me.PictureBox9.Location = New System.Drawing.Point(159, 246)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 4
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources._10
        Me.PictureBox10.Location = New System.Drawing.Point(159, 324)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 4
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources._12
        Me.PictureBox11.Location = New System.Drawing.Point(308, 12)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources._13
        Me.PictureBox12.Location = New System.Drawing.Point(308, 90)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 4
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources._14
        Me.PictureBox13.Location = New System.Drawing.Point(308, 168)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 4
        Me.PictureBox13.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(458, 606)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.s13)
        Me.Controls.Add(Me.s5)
        Me.Controls.Add(Me.s12)
        Me.Controls.Add(Me.s4)
        Me.Controls.Add(Me.s10)
        Me.Controls.Add(Me.s3)
        Me.Controls.Add(Me.s9)
        Me.Controls.Add(Me.s2)
        Me.Controls.Add(Me.s8)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.s14)
        Me.Controls.Add(Me.s6)
        Me.Controls.Add(Me.s0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(476, 653)
        Me.Name = "Form2"
        Me.Text = "ポーションの色を選択"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents s0 As System.Windows.Forms.CheckBox
    Friend WithEvents s1 As System.Windows.Forms.CheckBox
    Friend WithEvents s2 As System.Windows.Forms.CheckBox
    Friend WithEvents s3 As System.Windows.Forms.CheckBox
    Friend WithEvents s4 As System.Windows.Forms.CheckBox
    Friend WithEvents s5 As System.Windows.Forms.CheckBox
    Friend WithEvents s6 As System.Windows.Forms.CheckBox
    Friend WithEvents s8 As System.Windows.Forms.CheckBox
    Friend WithEvents s9 As System.Windows.Forms.CheckBox
    Friend WithEvents s10 As System.Windows.Forms.CheckBox
    Friend WithEvents s12 As System.Windows.Forms.CheckBox
    Friend WithEvents s13 As System.Windows.Forms.CheckBox
    Friend WithEvents s14 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
End Class

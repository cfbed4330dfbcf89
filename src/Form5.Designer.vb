<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
Me.PictureBox1 = New System.Windows.Forms.PictureBox()
Me.PictureBox2 = New System.Windows.Forms.PictureBox()
Me.PictureBox3 = New System.Windows.Forms.PictureBox()
Me.PictureBox5 = New System.Windows.Forms.PictureBox()
Me.PictureBox8 = New System.Windows.Forms.PictureBox()
Me.PictureBox4 = New System.Windows.Forms.PictureBox()
Me.PictureBox6 = New System.Windows.Forms.PictureBox()
Me.PictureBox7 = New System.Windows.Forms.PictureBox()
Me.PictureBox9 = New System.Windows.Forms.PictureBox()
Me.PictureBox10 = New System.Windows.Forms.PictureBox()
Me.PictureBox12 = New System.Windows.Forms.PictureBox()
Me.PictureBox13 = New System.Windows.Forms.PictureBox()
Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
Me.PictureBox11 = New System.Windows.Forms.PictureBox()
Me.PictureBox14 = New System.Windows.Forms.PictureBox()
Me.PictureBox15 = New System.Windows.Forms.PictureBox()
Me.PictureBox16 = New System.Windows.Forms.PictureBox()
Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'RichTextBox1
'
Me.RichTextBox1.Location = New System.Drawing.Point(38, 0)
Me.RichTextBox1.Name = "RichTextBox1"
Me.RichTextBox1.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox1.TabIndex = 0
Me.RichTextBox1.Text = ""
'
'RichTextBox2
'
Me.RichTextBox2.Location = New System.Drawing.Point(265, 0)
Me.RichTextBox2.Name = "RichTextBox2"
Me.RichTextBox2.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox2.TabIndex = 1
Me.RichTextBox2.Text = ""
'
'RichTextBox3
'
Me.RichTextBox3.Location = New System.Drawing.Point(38, 165)
Me.RichTextBox3.Name = "RichTextBox3"
Me.RichTextBox3.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox3.TabIndex = 0
Me.RichTextBox3.Text = ""
'
'RichTextBox4
'
Me.RichTextBox4.Location = New System.Drawing.Point(265, 165)
Me.RichTextBox4.Name = "RichTextBox4"
Me.RichTextBox4.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox4.TabIndex = 1
Me.RichTextBox4.Text = ""
'
'RichTextBox5
'
Me.RichTextBox5.Location = New System.Drawing.Point(38, 330)
Me.RichTextBox5.Name = "RichTextBox5"
Me.RichTextBox5.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox5.TabIndex = 2
Me.RichTextBox5.Text = ""
'
'RichTextBox6
'
Me.RichTextBox6.Location = New System.Drawing.Point(265, 330)
Me.RichTextBox6.Name = "RichTextBox6"
Me.RichTextBox6.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox6.TabIndex = 3
Me.RichTextBox6.Text = ""
'
'RichTextBox7
'
Me.RichTextBox7.Location = New System.Drawing.Point(38, 495)
Me.RichTextBox7.Name = "RichTextBox7"
Me.RichTextBox7.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox7.TabIndex = 5
Me.RichTextBox7.Text = ""
'
'RichTextBox8
'
Me.RichTextBox8.Location = New System.Drawing.Point(265, 495)
Me.RichTextBox8.Name = "RichTextBox8"
Me.RichTextBox8.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox8.TabIndex = 4
Me.RichTextBox8.Text = ""
'
'PictureBox1
'
Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
Me.PictureBox1.Location = New System.Drawing.Point(530, 0)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(38, 165)
Me.PictureBox1.TabIndex = 6
Me.PictureBox1.TabStop = False
'
'PictureBox2
'
Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
Me.PictureBox2.Location = New System.Drawing.Point(1022, 0)
Me.PictureBox2.Name = "PictureBox2"
Me.PictureBox2.Size = New System.Drawing.Size(38, 165)
Me.PictureBox2.TabIndex = 6
Me.PictureBox2.TabStop = False
'
'PictureBox3
'
Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
Me.PictureBox3.Location = New System.Drawing.Point(0, 165)
Me.PictureBox3.Name = "PictureBox3"
Me.PictureBox3.Size = New System.Drawing.Size(38, 165)
Me.PictureBox3.TabIndex = 6
Me.PictureBox3.TabStop = False
'
'PictureBox5
'
Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
Me.PictureBox5.Location = New System.Drawing.Point(0, 330)
Me.PictureBox5.Name = "PictureBox5"
Me.PictureBox5.Size = New System.Drawing.Size(38, 165)
Me.PictureBox5.TabIndex = 6
Me.PictureBox5.TabStop = False
'
'PictureBox8
'
Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
Me.PictureBox8.Location = New System.Drawing.Point(0, 495)
Me.PictureBox8.Name = "PictureBox8"
Me.PictureBox8.Size = New System.Drawing.Size(38, 165)
Me.PictureBox8.TabIndex = 6
Me.PictureBox8.TabStop = False
'
'PictureBox4
'
Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
Me.PictureBox4.Location = New System.Drawing.Point(492, 165)
Me.PictureBox4.Name = "PictureBox4"
Me.PictureBox4.Size = New System.Drawing.Size(38, 165)
Me.PictureBox4.TabIndex = 6
Me.PictureBox4.TabStop = False
'
'PictureBox6
'
Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
Me.PictureBox6.Location = New System.Drawing.Point(492, 330)
Me.PictureBox6.Name = "PictureBox6"
Me.PictureBox6.Size = New System.Drawing.Size(38, 165)
Me.PictureBox6.TabIndex = 6
Me.PictureBox6.TabStop = False
'
'PictureBox7
'
Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
Me.PictureBox7.Location = New System.Drawing.Point(492, 495)
Me.PictureBox7.Name = "PictureBox7"
Me.PictureBox7.Size = New System.Drawing.Size(38, 165)
Me.PictureBox7.TabIndex = 6
Me.PictureBox7.TabStop = False
'
'PictureBox9
'
Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
Me.PictureBox9.Name = "PictureBox9"
Me.PictureBox9.Size = New System.Drawing.Size(38, 165)
Me.PictureBox9.TabIndex = 6
Me.PictureBox9.TabStop = False
'
'PictureBox10
'
Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
Me.PictureBox10.Location = New System.Drawing.Point(530, 165)
Me.PictureBox10.Name = "PictureBox10"
Me.PictureBox10.Size = New System.Drawing.Size(38, 165)
Me.PictureBox10.TabIndex = 6
Me.PictureBox10.TabStop = False
'
'PictureBox12
'
Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
Me.PictureBox12.Location = New System.Drawing.Point(530, 330)
Me.PictureBox12.Name = "PictureBox12"
Me.PictureBox12.Size = New System.Drawing.Size(38, 165)
Me.PictureBox12.TabIndex = 6
Me.PictureBox12.TabStop = False
'
'PictureBox13
'
Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
Me.PictureBox13.Location = New System.Drawing.Point(530, 495)
Me.PictureBox13.Name = "PictureBox13"
Me.PictureBox13.Size = New System.Drawing.Size(38, 165)
Me.PictureBox13.TabIndex = 6
Me.PictureBox13.TabStop = False
'
'RichTextBox9
'
Me.RichTextBox9.Location = New System.Drawing.Point(568, 0)
Me.RichTextBox9.Name = "RichTextBox9"
Me.RichTextBox9.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox9.TabIndex = 0
Me.RichTextBox9.Text = ""
'
'RichTextBox10
'
Me.RichTextBox10.Location = New System.Drawing.Point(795, 0)
Me.RichTextBox10.Name = "RichTextBox10"
Me.RichTextBox10.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox10.TabIndex = 1
Me.RichTextBox10.Text = ""
'
'PictureBox11
'
Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
Me.PictureBox11.Location = New System.Drawing.Point(492, 0)
Me.PictureBox11.Name = "PictureBox11"
Me.PictureBox11.Size = New System.Drawing.Size(38, 165)
Me.PictureBox11.TabIndex = 6
Me.PictureBox11.TabStop = False
'
'PictureBox14
'
Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
Me.PictureBox14.Location = New System.Drawing.Point(1022, 165)
Me.PictureBox14.Name = "PictureBox14"
Me.PictureBox14.Size = New System.Drawing.Size(38, 165)
Me.PictureBox14.TabIndex = 6
Me.PictureBox14.TabStop = False
'
'PictureBox15
'
Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
Me.PictureBox15.Location = New System.Drawing.Point(1022, 330)
Me.PictureBox15.Name = "PictureBox15"
Me.PictureBox15.Size = New System.Drawing.Size(38, 165)
Me.PictureBox15.TabIndex = 6
Me.PictureBox15.TabStop = False
'
'PictureBox16
'
Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
Me.PictureBox16.Location = New System.Drawing.Point(1022, 495)
Me.PictureBox16.Name = "PictureBox16"
Me.PictureBox16.Size = New System.Drawing.Size(38, 165)
Me.PictureBox16.TabIndex = 6
Me.PictureBox16.TabStop = False
'
'RichTextBox11
'
Me.RichTextBox11.Location = New System.Drawing.Point(568, 165)
Me.RichTextBox11.Name = "RichTextBox11"
Me.RichTextBox11.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox11.TabIndex = 0
Me.RichTextBox11.Text = ""
'
'RichTextBox12
'
Me.RichTextBox12.Location = New System.Drawing.Point(795, 165)
Me.RichTextBox12.Name = "RichTextBox12"
Me.RichTextBox12.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox12.TabIndex = 0
Me.RichTextBox12.Text = ""
'
'RichTextBox13
'
Me.RichTextBox13.Location = New System.Drawing.Point(568, 330)
Me.RichTextBox13.Name = "RichTextBox13"
Me.RichTextBox13.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox13.TabIndex = 0
Me.RichTextBox13.Text = ""
'
'RichTextBox14
'
Me.RichTextBox14.Location = New System.Drawing.Point(795, 330)
Me.RichTextBox14.Name = "RichTextBox14"
Me.RichTextBox14.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox14.TabIndex = 0
Me.RichTextBox14.Text = ""
'
'RichTextBox15
'
Me.RichTextBox15.Location = New System.Drawing.Point(568, 495)
Me.RichTextBox15.Name = "RichTextBox15"
Me.RichTextBox15.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox15.TabIndex = 0
Me.RichTextBox15.Text = ""
'
'RichTextBox16
'
Me.RichTextBox16.Location = New System.Drawing.Point(795, 495)
Me.RichTextBox16.Name = "RichTextBox16"
Me.RichTextBox16.Size = New System.Drawing.Size(227, 165)
Me.RichTextBox16.TabIndex = 0
Me.RichTextBox16.Text = ""
'
'Form5
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(1272, 660)
Me.ControlBox = False
Me.Controls.Add(Me.PictureBox16)
Me.Controls.Add(Me.PictureBox7)
Me.Controls.Add(Me.PictureBox15)
Me.Controls.Add(Me.PictureBox6)
Me.Controls.Add(Me.PictureBox14)
Me.Controls.Add(Me.PictureBox4)
Me.Controls.Add(Me.PictureBox11)
Me.Controls.Add(Me.PictureBox2)
Me.Controls.Add(Me.PictureBox13)
Me.Controls.Add(Me.PictureBox8)
Me.Controls.Add(Me.PictureBox12)
Me.Controls.Add(Me.PictureBox5)
Me.Controls.Add(Me.PictureBox10)
Me.Controls.Add(Me.PictureBox3)
Me.Controls.Add(Me.PictureBox9)
Me.Controls.Add(Me.PictureBox1)
Me.Controls.Add(Me.RichTextBox7)
Me.Controls.Add(Me.RichTextBox8)
Me.Controls.Add(Me.RichTextBox6)
Me.Controls.Add(Me.RichTextBox5)
Me.Controls.Add(Me.RichTextBox4)
Me.Controls.Add(Me.RichTextBox10)
Me.Controls.Add(Me.RichTextBox2)
Me.Controls.Add(Me.RichTextBox12)
Me.Controls.Add(Me.RichTextBox14)
Me.Controls.Add(Me.RichTextBox16)
Me.Controls.Add(Me.RichTextBox15)
Me.Controls.Add(Me.RichTextBox13)
Me.Controls.Add(Me.RichTextBox11)
Me.Controls.Add(Me.RichTextBox3)
Me.Controls.Add(Me.RichTextBox9)
Me.Controls.Add(Me.RichTextBox1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
Me.Name = "Form5"
Me.Text = "印刷します"
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
End Class

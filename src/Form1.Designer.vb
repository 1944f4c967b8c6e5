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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.loadkg = New System.Windows.Forms.TextBox()
        Me.attach = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.load1 = New System.Windows.Forms.TextBox()
        Me.load2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Even = New System.Windows.Forms.RadioButton()
        Me.uneven = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.total = New System.Windows.Forms.TextBox()
        Me.Target = New System.Windows.Forms.TextBox()
        Me.swl1 = New System.Windows.Forms.TextBox()
        Me.swl2 = New System.Windows.Forms.TextBox()
        Me.total2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(575, 120)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Load To Be Lifted"
        '
        'loadkg
        '
        Me.loadkg.ForeColor = System.Drawing.Color.Blue
        Me.loadkg.Location = New System.Drawing.Point(517, 117)
        Me.loadkg.Margin = New System.Windows.Forms.Padding(4)
        Me.loadkg.Name = "loadkg"
        Me.loadkg.Size = New System.Drawing.Size(50, 27)
        Me.loadkg.TabIndex = 2
        Me.loadkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'attach
        '
        Me.attach.ForeColor = System.Drawing.Color.Blue
        Me.attach.Location = New System.Drawing.Point(517, 155)
        Me.attach.Margin = New System.Windows.Forms.Padding(4)
        Me.attach.Name = "attach"
        Me.attach.Size = New System.Drawing.Size(50, 27)
        Me.attach.TabIndex = 4
        Me.attach.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(575, 158)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Attachment Weight"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1040, 13)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 67)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1040, 13)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 67)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'load1
        '
        Me.load1.ForeColor = System.Drawing.Color.DarkOrange
        Me.load1.Location = New System.Drawing.Point(417, 243)
        Me.load1.Margin = New System.Windows.Forms.Padding(4)
        Me.load1.Name = "load1"
        Me.load1.Size = New System.Drawing.Size(50, 27)
        Me.load1.TabIndex = 11
        Me.load1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'load2
        '
        Me.load2.ForeColor = System.Drawing.Color.DarkOrange
        Me.load2.Location = New System.Drawing.Point(719, 243)
        Me.load2.Margin = New System.Windows.Forms.Padding(4)
        Me.load2.Name = "load2"
        Me.load2.Size = New System.Drawing.Size(50, 27)
        Me.load2.TabIndex = 12
        Me.load2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(30, 225)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 19)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Target S.W.L."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(1075, 225)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Target S.W.L."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 138)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1189, 258)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 148)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1190, 250)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7.Location = New System.Drawing.Point(269, 246)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 19)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Weight to be Lifted"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label8.Location = New System.Drawing.Point(777, 246)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 19)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Weight to be Lifted"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(146, 67)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(164, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(329, 19)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "(Weights need to be entered as Metric Tonnes)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(164, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(275, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Is the weight to be lifted an even load?"
        '
        'Even
        '
        Me.Even.AutoSize = True
        Me.Even.Location = New System.Drawing.Point(445, 10)
        Me.Even.Name = "Even"
        Me.Even.Size = New System.Drawing.Size(48, 23)
        Me.Even.TabIndex = 22
        Me.Even.TabStop = True
        Me.Even.Text = "Yes"
        Me.Even.UseVisualStyleBackColor = True
        '
        'uneven
        '
        Me.uneven.AutoSize = True
        Me.uneven.Location = New System.Drawing.Point(499, 10)
        Me.uneven.Name = "uneven"
        Me.uneven.Size = New System.Drawing.Size(47, 23)
        Me.uneven.TabIndex = 23
        Me.uneven.TabStop = True
        Me.uneven.Text = "No"
        Me.uneven.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(164, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(625, 19)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Please enter the Load to be lifted and the weight of any attachments, then press " & _
    "Calculate"
        '
        'total
        '
        Me.total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.total.ForeColor = System.Drawing.Color.Black
        Me.total.Location = New System.Drawing.Point(508, 261)
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(180, 20)
        Me.total.TabIndex = 25
        Me.total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Target
        '
        Me.Target.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Target.ForeColor = System.Drawing.Color.Red
        Me.Target.Location = New System.Drawing.Point(254, 398)
        Me.Target.Name = "Target"
        Me.Target.Size = New System.Drawing.Size(677, 20)
        Me.Target.TabIndex = 26
        Me.Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'swl1
        '
        Me.swl1.ForeColor = System.Drawing.Color.DarkOrange
        Me.swl1.Location = New System.Drawing.Point(134, 222)
        Me.swl1.Margin = New System.Windows.Forms.Padding(4)
        Me.swl1.Name = "swl1"
        Me.swl1.Size = New System.Drawing.Size(50, 27)
        Me.swl1.TabIndex = 27
        Me.swl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'swl2
        '
        Me.swl2.ForeColor = System.Drawing.Color.DarkOrange
        Me.swl2.Location = New System.Drawing.Point(1017, 222)
        Me.swl2.Margin = New System.Windows.Forms.Padding(4)
        Me.swl2.Name = "swl2"
        Me.swl2.Size = New System.Drawing.Size(50, 27)
        Me.swl2.TabIndex = 28
        Me.swl2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'total2
        '
        Me.total2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.total2.ForeColor = System.Drawing.Color.Black
        Me.total2.Location = New System.Drawing.Point(512, 284)
        Me.total2.Name = "total2"
        Me.total2.Size = New System.Drawing.Size(180, 20)
        Me.total2.TabIndex = 29
        Me.total2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(164, 84)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(589, 19)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Please enter the Target S.W.L. as the Total Load to be lifted on the GKD Planning" & _
    " Tool"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1199, 425)
        Me.Controls.Add(Me.total)
        Me.Controls.Add(Me.total2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.swl2)
        Me.Controls.Add(Me.swl1)
        Me.Controls.Add(Me.Target)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.uneven)
        Me.Controls.Add(Me.Even)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.load2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.load1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.attach)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.loadkg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents loadkg As System.Windows.Forms.TextBox
    Friend WithEvents attach As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents load1 As System.Windows.Forms.TextBox
    Friend WithEvents load2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Even As System.Windows.Forms.RadioButton
    Friend WithEvents uneven As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents total As System.Windows.Forms.TextBox
    Friend WithEvents Target As System.Windows.Forms.TextBox
    Friend WithEvents swl1 As System.Windows.Forms.TextBox
    Friend WithEvents swl2 As System.Windows.Forms.TextBox
    Friend WithEvents total2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class radio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(radio))
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.ForestGreen
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(145, 34)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 21)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Radio Radar"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.ForestGreen
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(145, 57)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 21)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Orbital"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.GreenYellow
        Me.Button7.Location = New System.Drawing.Point(64, -30)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 21)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Oxigen"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.ForestGreen
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(3, 33)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 21)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Ocidente"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.ForestGreen
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(145, 85)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 21)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Eco FM"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.ForestGreen
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(0, 85)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(95, 21)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Horizonte"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.ForestGreen
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(145, 84)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(95, 21)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "Cidade FM"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.ForestGreen
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(0, 58)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(95, 21)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "F.Norte Porto"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.ForestGreen
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(145, 111)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(95, 21)
        Me.Button13.TabIndex = 16
        Me.Button13.Text = "Antena livre"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.ForestGreen
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(3, 111)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(95, 21)
        Me.Button14.TabIndex = 15
        Me.Button14.Text = "Centro FM"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.ForestGreen
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(145, 58)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(95, 21)
        Me.Button16.TabIndex = 17
        Me.Button16.Text = "Cartaxo"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.ForestGreen
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(71, 112)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(95, 21)
        Me.Button17.TabIndex = 20
        Me.Button17.Text = "Central FM"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.ForestGreen
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(3, 60)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(95, 21)
        Me.Button19.TabIndex = 22
        Me.Button19.Text = "Nova antena"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.ForestGreen
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(0, 7)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(95, 21)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "Vagos"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.ForestGreen
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(145, 33)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(95, 21)
        Me.Button21.TabIndex = 24
        Me.Button21.Text = "Atitude"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.ForestGreen
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(0, 31)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(95, 21)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "Jornal FM"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.ForestGreen
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(3, 84)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 21)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "RCP FM"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.ForestGreen
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(145, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 21)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "RadioUrbana"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Regular)
        Me.DateTimePicker1.Location = New System.Drawing.Point(224, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(13, 16)
        Me.DateTimePicker1.TabIndex = 27
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.None
        Me.TabControl1.Location = New System.Drawing.Point(0, 124)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 157)
        Me.TabControl1.TabIndex = 30
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Chartreuse
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.Button15)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button21)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 134)
        Me.TabPage1.Text = "Ocidental Music"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.ForestGreen
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(145, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(95, 21)
        Me.Button18.TabIndex = 32
        Me.Button18.Text = "Ocidente"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.ForestGreen
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(3, 6)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(95, 21)
        Me.Button15.TabIndex = 31
        Me.Button15.Text = "radioUK"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Chartreuse
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.Button22)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 131)
        Me.TabPage2.Text = "Regional Music"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(109, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(28, 28)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(72, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 25)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 281)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(346, 39)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(346, 124)
        '
        'radio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "radio"
        Me.Text = "radio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class

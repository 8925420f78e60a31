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
        Me.verLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.officeBut = New System.Windows.Forms.Button()
        Me.helpBut = New System.Windows.Forms.Button()
        Me.endprobut = New System.Windows.Forms.Button()
        Me.p9 = New System.Windows.Forms.PictureBox()
        Me.p8 = New System.Windows.Forms.PictureBox()
        Me.p7 = New System.Windows.Forms.PictureBox()
        Me.p6 = New System.Windows.Forms.PictureBox()
        Me.p5 = New System.Windows.Forms.PictureBox()
        Me.p4 = New System.Windows.Forms.PictureBox()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.adobeBut = New System.Windows.Forms.Button()
        Me.bwhomeBut = New System.Windows.Forms.Button()
        Me.tvBut = New System.Windows.Forms.Button()
        Me.upWebButn = New System.Windows.Forms.Button()
        Me.toolsBut = New System.Windows.Forms.Button()
        Me.mobBut = New System.Windows.Forms.Button()
        Me.updateBut = New System.Windows.Forms.Button()
        Me.mainBut = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'verLabel
        '
        Me.verLabel.Font = New System.Drawing.Font("Bookman Old Style", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verLabel.ForeColor = System.Drawing.Color.Black
        Me.verLabel.Location = New System.Drawing.Point(373, 489)
        Me.verLabel.Name = "verLabel"
        Me.verLabel.Size = New System.Drawing.Size(225, 30)
        Me.verLabel.TabIndex = 12
        Me.verLabel.Text = "Version 23"
        Me.verLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(293, 530)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(304, 529)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Help"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(633, 528)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Exit"
        '
        'officeBut
        '
        Me.officeBut.BackgroundImage = My.Resources.Resources.Button2_0
        Me.officeBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.officeBut.FlatAppearance.BorderSize = 0
        Me.officeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.officeBut.Location = New System.Drawing.Point(13, 474)
        Me.officeBut.Margin = New System.Windows.Forms.Padding(4)
        Me.officeBut.Name = "officeBut"
        Me.officeBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.officeBut.Size = New System.Drawing.Size(250, 55)
        Me.officeBut.TabIndex = 26
        Me.officeBut.Text = " Install Open Office" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " By  Apache"
        Me.officeBut.UseVisualStyleBackColor = True
        '
        'helpBut
        '
        Me.helpBut.BackColor = System.Drawing.Color.White
        Me.helpBut.BackgroundImage = CType(resources.GetObject("helpBut.BackgroundImage"), System.Drawing.Image)
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Thistle
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Location = New System.Drawing.Point(291, 474)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(58, 55)
        Me.helpBut.TabIndex = 22
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'endprobut
        '
        Me.endprobut.BackColor = System.Drawing.Color.White
        Me.endprobut.BackgroundImage = CType(resources.GetObject("endprobut.BackgroundImage"), System.Drawing.Image)
        Me.endprobut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.endprobut.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.endprobut.FlatAppearance.BorderSize = 0
        Me.endprobut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumVioletRed
        Me.endprobut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Thistle
        Me.endprobut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.endprobut.Location = New System.Drawing.Point(619, 473)
        Me.endprobut.Name = "endprobut"
        Me.endprobut.Size = New System.Drawing.Size(58, 55)
        Me.endprobut.TabIndex = 7
        Me.endprobut.UseVisualStyleBackColor = False
        '
        'p9
        '
        Me.p9.BackgroundImage = CType(resources.GetObject("p9.BackgroundImage"), System.Drawing.Image)
        Me.p9.Location = New System.Drawing.Point(689, 484)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(229, 56)
        Me.p9.TabIndex = 21
        Me.p9.TabStop = False
        Me.p9.Visible = False
        '
        'p8
        '
        Me.p8.BackgroundImage = CType(resources.GetObject("p8.BackgroundImage"), System.Drawing.Image)
        Me.p8.Location = New System.Drawing.Point(689, 422)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(229, 56)
        Me.p8.TabIndex = 20
        Me.p8.TabStop = False
        Me.p8.Visible = False
        '
        'p7
        '
        Me.p7.BackgroundImage = CType(resources.GetObject("p7.BackgroundImage"), System.Drawing.Image)
        Me.p7.Location = New System.Drawing.Point(689, 360)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(229, 56)
        Me.p7.TabIndex = 19
        Me.p7.TabStop = False
        Me.p7.Visible = False
        '
        'p6
        '
        Me.p6.BackgroundImage = CType(resources.GetObject("p6.BackgroundImage"), System.Drawing.Image)
        Me.p6.Location = New System.Drawing.Point(689, 298)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(229, 56)
        Me.p6.TabIndex = 18
        Me.p6.TabStop = False
        Me.p6.Visible = False
        '
        'p5
        '
        Me.p5.BackgroundImage = CType(resources.GetObject("p5.BackgroundImage"), System.Drawing.Image)
        Me.p5.Location = New System.Drawing.Point(689, 236)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(229, 56)
        Me.p5.TabIndex = 17
        Me.p5.TabStop = False
        Me.p5.Visible = False
        '
        'p4
        '
        Me.p4.BackgroundImage = CType(resources.GetObject("p4.BackgroundImage"), System.Drawing.Image)
        Me.p4.Location = New System.Drawing.Point(689, 174)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(229, 56)
        Me.p4.TabIndex = 16
        Me.p4.TabStop = False
        Me.p4.Visible = False
        '
        'p3
        '
        Me.p3.BackgroundImage = CType(resources.GetObject("p3.BackgroundImage"), System.Drawing.Image)
        Me.p3.Location = New System.Drawing.Point(689, 112)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(229, 56)
        Me.p3.TabIndex = 15
        Me.p3.TabStop = False
        Me.p3.Visible = False
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources.Button2_1
        Me.p1.Location = New System.Drawing.Point(689, 53)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(229, 56)
        Me.p1.TabIndex = 14
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'P2
        '
        Me.P2.BackgroundImage = CType(resources.GetObject("P2.BackgroundImage"), System.Drawing.Image)
        Me.P2.Location = New System.Drawing.Point(689, -3)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(229, 56)
        Me.P2.TabIndex = 13
        Me.P2.TabStop = False
        Me.P2.Visible = False
        '
        'adobeBut
        '
        Me.adobeBut.BackgroundImage = CType(resources.GetObject("adobeBut.BackgroundImage"), System.Drawing.Image)
        Me.adobeBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.adobeBut.FlatAppearance.BorderSize = 0
        Me.adobeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.adobeBut.Location = New System.Drawing.Point(13, 416)
        Me.adobeBut.Margin = New System.Windows.Forms.Padding(4)
        Me.adobeBut.Name = "adobeBut"
        Me.adobeBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.adobeBut.Size = New System.Drawing.Size(250, 55)
        Me.adobeBut.TabIndex = 11
        Me.adobeBut.Text = "   Install Adobe Reader" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   By Adobe"
        Me.adobeBut.UseVisualStyleBackColor = True
        '
        'bwhomeBut
        '
        Me.bwhomeBut.BackgroundImage = CType(resources.GetObject("bwhomeBut.BackgroundImage"), System.Drawing.Image)
        Me.bwhomeBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bwhomeBut.FlatAppearance.BorderSize = 0
        Me.bwhomeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bwhomeBut.Location = New System.Drawing.Point(13, 242)
        Me.bwhomeBut.Margin = New System.Windows.Forms.Padding(4)
        Me.bwhomeBut.Name = "bwhomeBut"
        Me.bwhomeBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.bwhomeBut.Size = New System.Drawing.Size(250, 55)
        Me.bwhomeBut.TabIndex = 10
        Me.bwhomeBut.Text = "GarroNex Home Page"
        Me.bwhomeBut.UseVisualStyleBackColor = True
        '
        'tvBut
        '
        Me.tvBut.BackgroundImage = CType(resources.GetObject("tvBut.BackgroundImage"), System.Drawing.Image)
        Me.tvBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tvBut.FlatAppearance.BorderSize = 0
        Me.tvBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tvBut.Location = New System.Drawing.Point(13, 358)
        Me.tvBut.Margin = New System.Windows.Forms.Padding(4)
        Me.tvBut.Name = "tvBut"
        Me.tvBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.tvBut.Size = New System.Drawing.Size(250, 55)
        Me.tvBut.TabIndex = 9
        Me.tvBut.Text = "MILELOR Support Log In"
        Me.tvBut.UseVisualStyleBackColor = True
        '
        'upWebButn
        '
        Me.upWebButn.BackgroundImage = CType(resources.GetObject("upWebButn.BackgroundImage"), System.Drawing.Image)
        Me.upWebButn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upWebButn.FlatAppearance.BorderSize = 0
        Me.upWebButn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.upWebButn.Location = New System.Drawing.Point(13, 300)
        Me.upWebButn.Margin = New System.Windows.Forms.Padding(4)
        Me.upWebButn.Name = "upWebButn"
        Me.upWebButn.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.upWebButn.Size = New System.Drawing.Size(250, 55)
        Me.upWebButn.TabIndex = 6
        Me.upWebButn.Text = "    Down Load Latest Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " from web"
        Me.upWebButn.UseVisualStyleBackColor = True
        '
        'toolsBut
        '
        Me.toolsBut.BackgroundImage = CType(resources.GetObject("toolsBut.BackgroundImage"), System.Drawing.Image)
        Me.toolsBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.toolsBut.FlatAppearance.BorderSize = 0
        Me.toolsBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.toolsBut.Location = New System.Drawing.Point(13, 184)
        Me.toolsBut.Margin = New System.Windows.Forms.Padding(4)
        Me.toolsBut.Name = "toolsBut"
        Me.toolsBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.toolsBut.Size = New System.Drawing.Size(250, 55)
        Me.toolsBut.TabIndex = 5
        Me.toolsBut.Text = "Explore Other Folders"
        Me.toolsBut.UseVisualStyleBackColor = True
        '
        'mobBut
        '
        Me.mobBut.BackgroundImage = CType(resources.GetObject("mobBut.BackgroundImage"), System.Drawing.Image)
        Me.mobBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mobBut.FlatAppearance.BorderSize = 0
        Me.mobBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mobBut.Location = New System.Drawing.Point(13, 126)
        Me.mobBut.Margin = New System.Windows.Forms.Padding(4)
        Me.mobBut.Name = "mobBut"
        Me.mobBut.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.mobBut.Size = New System.Drawing.Size(250, 55)
        Me.mobBut.TabIndex = 3
        Me.mobBut.Text = "Install Mobile Invoicing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Laptops"
        Me.mobBut.UseVisualStyleBackColor = True
        '
        'updateBut
        '
        Me.updateBut.BackgroundImage = CType(resources.GetObject("updateBut.BackgroundImage"), System.Drawing.Image)
        Me.updateBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.updateBut.FlatAppearance.BorderSize = 0
        Me.updateBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.updateBut.Location = New System.Drawing.Point(13, 68)
        Me.updateBut.Margin = New System.Windows.Forms.Padding(4)
        Me.updateBut.Name = "updateBut"
        Me.updateBut.Size = New System.Drawing.Size(250, 55)
        Me.updateBut.TabIndex = 2
        Me.updateBut.Text = "   Install Update Only"
        Me.updateBut.UseVisualStyleBackColor = True
        '
        'mainBut
        '
        Me.mainBut.BackgroundImage = CType(resources.GetObject("mainBut.BackgroundImage"), System.Drawing.Image)
        Me.mainBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mainBut.FlatAppearance.BorderSize = 0
        Me.mainBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mainBut.Location = New System.Drawing.Point(13, 10)
        Me.mainBut.Margin = New System.Windows.Forms.Padding(4)
        Me.mainBut.Name = "mainBut"
        Me.mainBut.Size = New System.Drawing.Size(250, 55)
        Me.mainBut.TabIndex = 0
        Me.mainBut.Text = "      Install Full GarroNex "
        Me.mainBut.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(264, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(431, 551)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(697, 546)
        Me.Controls.Add(Me.officeBut)
        Me.Controls.Add(Me.helpBut)
        Me.Controls.Add(Me.endprobut)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.p9)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.verLabel)
        Me.Controls.Add(Me.adobeBut)
        Me.Controls.Add(Me.bwhomeBut)
        Me.Controls.Add(Me.tvBut)
        Me.Controls.Add(Me.upWebButn)
        Me.Controls.Add(Me.toolsBut)
        Me.Controls.Add(Me.mobBut)
        Me.Controls.Add(Me.updateBut)
        Me.Controls.Add(Me.mainBut)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mainBut As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents updateBut As System.Windows.Forms.Button
    Friend WithEvents mobBut As System.Windows.Forms.Button
    Friend WithEvents toolsBut As System.Windows.Forms.Button
    Friend WithEvents upWebButn As System.Windows.Forms.Button
    Friend WithEvents endprobut As System.Windows.Forms.Button
    Friend WithEvents tvBut As System.Windows.Forms.Button
    Friend WithEvents bwhomeBut As System.Windows.Forms.Button
    Friend WithEvents adobeBut As System.Windows.Forms.Button
    Friend WithEvents verLabel As System.Windows.Forms.Label
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents p8 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents helpBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents officeBut As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMsd = New System.Windows.Forms.TextBox
        Me.txtNsd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbfyk = New System.Windows.Forms.ComboBox
        Me.cmbfck = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtwidth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtheight = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbdiam = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtcov = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblas2req = New System.Windows.Forms.Label
        Me.lblas1req = New System.Windows.Forms.Label
        Me.lblas2 = New System.Windows.Forms.Label
        Me.lblas1 = New System.Windows.Forms.Label
        Me.lblasmax = New System.Windows.Forms.Label
        Me.lblasmin = New System.Windows.Forms.Label
        Me.lblrmax = New System.Windows.Forms.Label
        Me.lblrmin = New System.Windows.Forms.Label
        Me.lbld2d = New System.Windows.Forms.Label
        Me.lblomega2 = New System.Windows.Forms.Label
        Me.lblomega1 = New System.Windows.Forms.Label
        Me.lblm = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(467, 181)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(506, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ροπή κάμψης Msd(kNm) "
        '
        'txtMsd
        '
        Me.txtMsd.Location = New System.Drawing.Point(509, 29)
        Me.txtMsd.Name = "txtMsd"
        Me.txtMsd.Size = New System.Drawing.Size(124, 20)
        Me.txtMsd.TabIndex = 2
        Me.txtMsd.Text = "200"
        '
        'txtNsd
        '
        Me.txtNsd.Location = New System.Drawing.Point(509, 68)
        Me.txtNsd.Name = "txtNsd"
        Me.txtNsd.Size = New System.Drawing.Size(124, 20)
        Me.txtNsd.TabIndex = 4
        Me.txtNsd.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(506, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Αξονικό φορτίο Nsd(kN)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(506, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Ποιότητα χάλυβα"
        '
        'cmbfyk
        '
        Me.cmbfyk.FormattingEnabled = True
        Me.cmbfyk.Items.AddRange(New Object() {"S220", "S400", "S500s"})
        Me.cmbfyk.Location = New System.Drawing.Point(509, 107)
        Me.cmbfyk.Name = "cmbfyk"
        Me.cmbfyk.Size = New System.Drawing.Size(124, 21)
        Me.cmbfyk.TabIndex = 6
        '
        'cmbfck
        '
        Me.cmbfck.FormattingEnabled = True
        Me.cmbfck.Items.AddRange(New Object() {"C16/20", "C20/25", "C25/30", "c30/35"})
        Me.cmbfck.Location = New System.Drawing.Point(509, 147)
        Me.cmbfck.Name = "cmbfck"
        Me.cmbfck.Size = New System.Drawing.Size(124, 21)
        Me.cmbfck.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(506, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Ποιότητα σκυροδέματος"
        '
        'txtwidth
        '
        Me.txtwidth.Location = New System.Drawing.Point(509, 187)
        Me.txtwidth.Name = "txtwidth"
        Me.txtwidth.Size = New System.Drawing.Size(124, 20)
        Me.txtwidth.TabIndex = 10
        Me.txtwidth.Text = "25"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(506, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Πλάτος b(cm)"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(509, 226)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(124, 20)
        Me.txtheight.TabIndex = 12
        Me.txtheight.Text = "60"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(506, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Ύψος h(cm)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(506, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Επικάλυψη (cm)"
        '
        'cmbdiam
        '
        Me.cmbdiam.FormattingEnabled = True
        Me.cmbdiam.Items.AddRange(New Object() {"12", "14", "16", "18", "20", "22", "24"})
        Me.cmbdiam.Location = New System.Drawing.Point(509, 304)
        Me.cmbdiam.Name = "cmbdiam"
        Me.cmbdiam.Size = New System.Drawing.Size(124, 21)
        Me.cmbdiam.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(506, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Διάμετρος ράβδων"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(509, 369)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 44)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Έξοδος"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(354, 369)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(127, 44)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Υπολογισμός"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtcov
        '
        Me.txtcov.Location = New System.Drawing.Point(509, 265)
        Me.txtcov.Name = "txtcov"
        Me.txtcov.Size = New System.Drawing.Size(122, 20)
        Me.txtcov.TabIndex = 19
        Me.txtcov.Text = "5"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.lblas2req)
        Me.GroupBox1.Controls.Add(Me.lblas1req)
        Me.GroupBox1.Controls.Add(Me.lblas2)
        Me.GroupBox1.Controls.Add(Me.lblas1)
        Me.GroupBox1.Controls.Add(Me.lblasmax)
        Me.GroupBox1.Controls.Add(Me.lblasmin)
        Me.GroupBox1.Controls.Add(Me.lblrmax)
        Me.GroupBox1.Controls.Add(Me.lblrmin)
        Me.GroupBox1.Controls.Add(Me.lbld2d)
        Me.GroupBox1.Controls.Add(Me.lblomega2)
        Me.GroupBox1.Controls.Add(Me.lblomega1)
        Me.GroupBox1.Controls.Add(Me.lblm)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 162)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Απαιτούμενος οπλισμός"
        Me.GroupBox1.Visible = False
        '
        'lblas2req
        '
        Me.lblas2req.AutoSize = True
        Me.lblas2req.Location = New System.Drawing.Point(310, 126)
        Me.lblas2req.Name = "lblas2req"
        Me.lblas2req.Size = New System.Drawing.Size(45, 13)
        Me.lblas2req.TabIndex = 11
        Me.lblas2req.Text = "Label20"
        '
        'lblas1req
        '
        Me.lblas1req.AutoSize = True
        Me.lblas1req.Location = New System.Drawing.Point(310, 87)
        Me.lblas1req.Name = "lblas1req"
        Me.lblas1req.Size = New System.Drawing.Size(45, 13)
        Me.lblas1req.TabIndex = 10
        Me.lblas1req.Text = "Label19"
        '
        'lblas2
        '
        Me.lblas2.AutoSize = True
        Me.lblas2.Location = New System.Drawing.Point(172, 106)
        Me.lblas2.Name = "lblas2"
        Me.lblas2.Size = New System.Drawing.Size(45, 13)
        Me.lblas2.TabIndex = 9
        Me.lblas2.Text = "Label18"
        '
        'lblas1
        '
        Me.lblas1.AutoSize = True
        Me.lblas1.Location = New System.Drawing.Point(172, 67)
        Me.lblas1.Name = "lblas1"
        Me.lblas1.Size = New System.Drawing.Size(45, 13)
        Me.lblas1.TabIndex = 8
        Me.lblas1.Text = "Label17"
        '
        'lblasmax
        '
        Me.lblasmax.AutoSize = True
        Me.lblasmax.Location = New System.Drawing.Point(172, 48)
        Me.lblasmax.Name = "lblasmax"
        Me.lblasmax.Size = New System.Drawing.Size(45, 13)
        Me.lblasmax.TabIndex = 7
        Me.lblasmax.Text = "Label16"
        '
        'lblasmin
        '
        Me.lblasmin.AutoSize = True
        Me.lblasmin.Location = New System.Drawing.Point(172, 28)
        Me.lblasmin.Name = "lblasmin"
        Me.lblasmin.Size = New System.Drawing.Size(45, 13)
        Me.lblasmin.TabIndex = 6
        Me.lblasmin.Text = "Label15"
        '
        'lblrmax
        '
        Me.lblrmax.AutoSize = True
        Me.lblrmax.Location = New System.Drawing.Point(18, 126)
        Me.lblrmax.Name = "lblrmax"
        Me.lblrmax.Size = New System.Drawing.Size(45, 13)
        Me.lblrmax.TabIndex = 5
        Me.lblrmax.Text = "Label14"
        '
        'lblrmin
        '
        Me.lblrmin.AutoSize = True
        Me.lblrmin.Location = New System.Drawing.Point(18, 106)
        Me.lblrmin.Name = "lblrmin"
        Me.lblrmin.Size = New System.Drawing.Size(45, 13)
        Me.lblrmin.TabIndex = 4
        Me.lblrmin.Text = "Label13"
        '
        'lbld2d
        '
        Me.lbld2d.AutoSize = True
        Me.lbld2d.Location = New System.Drawing.Point(18, 87)
        Me.lbld2d.Name = "lbld2d"
        Me.lbld2d.Size = New System.Drawing.Size(45, 13)
        Me.lbld2d.TabIndex = 3
        Me.lbld2d.Text = "Label12"
        '
        'lblomega2
        '
        Me.lblomega2.AutoSize = True
        Me.lblomega2.Location = New System.Drawing.Point(18, 67)
        Me.lblomega2.Name = "lblomega2"
        Me.lblomega2.Size = New System.Drawing.Size(45, 13)
        Me.lblomega2.TabIndex = 2
        Me.lblomega2.Text = "Label11"
        '
        'lblomega1
        '
        Me.lblomega1.AutoSize = True
        Me.lblomega1.Location = New System.Drawing.Point(18, 48)
        Me.lblomega1.Name = "lblomega1"
        Me.lblomega1.Size = New System.Drawing.Size(45, 13)
        Me.lblomega1.TabIndex = 1
        Me.lblomega1.Text = "Label10"
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Location = New System.Drawing.Point(18, 28)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(39, 13)
        Me.lblm.TabIndex = 0
        Me.lblm.Text = "Label9"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(45, 150)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 37)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 425)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtcov)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbdiam)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtwidth)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbfck)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbfyk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNsd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMsd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "frmMain"
        Me.Text = "Υπολογισμός απαιτούμενου οπλισμού κάμψης δοκού"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMsd As System.Windows.Forms.TextBox
    Friend WithEvents txtNsd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbfyk As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfck As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbdiam As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtcov As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblrmax As System.Windows.Forms.Label
    Friend WithEvents lblrmin As System.Windows.Forms.Label
    Friend WithEvents lbld2d As System.Windows.Forms.Label
    Friend WithEvents lblomega2 As System.Windows.Forms.Label
    Friend WithEvents lblomega1 As System.Windows.Forms.Label
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents lblas2req As System.Windows.Forms.Label
    Friend WithEvents lblas1req As System.Windows.Forms.Label
    Friend WithEvents lblas2 As System.Windows.Forms.Label
    Friend WithEvents lblas1 As System.Windows.Forms.Label
    Friend WithEvents lblasmax As System.Windows.Forms.Label
    Friend WithEvents lblasmin As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class

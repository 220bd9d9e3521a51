Partial Class RR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PB_R As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RR))
        Me.L_NAME = New System.Windows.Forms.Label()
        Me.L_VERSION = New System.Windows.Forms.Label()
        Me.GB_VALUE = New System.Windows.Forms.GroupBox()
        Me.NUD1 = New System.Windows.Forms.NumericUpDown()
        Me.L_BAND = New System.Windows.Forms.Label()
        Me.L_T = New System.Windows.Forms.Label()
        Me.L_E = New System.Windows.Forms.Label()
        Me.L_R = New System.Windows.Forms.Label()
        Me.SB = New System.Windows.Forms.StatusBar()
        Me.B4 = New System.Windows.Forms.Label()
        Me.B_T = New System.Windows.Forms.Button()
        Me.B_E = New System.Windows.Forms.Button()
        Me.TB_T = New System.Windows.Forms.TextBox()
        Me.B3 = New System.Windows.Forms.Label()
        Me.TB_E = New System.Windows.Forms.TextBox()
        Me.B5 = New System.Windows.Forms.Label()
        Me.TB_R = New System.Windows.Forms.TextBox()
        Me.B_R = New System.Windows.Forms.Button()
        Me.B2 = New System.Windows.Forms.Label()
        Me.LK_TITI = New System.Windows.Forms.LinkLabel()
        Me.B_A = New System.Windows.Forms.Button()
        Me.B0 = New System.Windows.Forms.Label()
        Me.B1 = New System.Windows.Forms.Label()
        Me.CB_Lang = New System.Windows.Forms.CheckBox()
        Me.L_Owner = New System.Windows.Forms.Label()
        Me.PB_R = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GB_VALUE.SuspendLayout()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_NAME
        '
        Me.L_NAME.BackColor = System.Drawing.Color.Transparent
        Me.L_NAME.Font = New System.Drawing.Font("Rockwell", 28.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.L_NAME.ForeColor = System.Drawing.Color.Brown
        Me.L_NAME.Location = New System.Drawing.Point(384, 25)
        Me.L_NAME.Name = "L_NAME"
        Me.L_NAME.Size = New System.Drawing.Size(372, 75)
        Me.L_NAME.TabIndex = 69
        '
        'L_VERSION
        '
        Me.L_VERSION.BackColor = System.Drawing.Color.Transparent
        Me.L_VERSION.Font = New System.Drawing.Font("Rockwell", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_VERSION.ForeColor = System.Drawing.Color.Black
        Me.L_VERSION.Location = New System.Drawing.Point(452, 100)
        Me.L_VERSION.Name = "L_VERSION"
        Me.L_VERSION.Size = New System.Drawing.Size(228, 28)
        Me.L_VERSION.TabIndex = 70
        Me.L_VERSION.Text = "Version 1.0"
        '
        'GB_VALUE
        '
        Me.GB_VALUE.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.GB_VALUE.Controls.Add(Me.NUD1)
        Me.GB_VALUE.Controls.Add(Me.L_BAND)
        Me.GB_VALUE.Controls.Add(Me.L_T)
        Me.GB_VALUE.Controls.Add(Me.L_E)
        Me.GB_VALUE.Controls.Add(Me.L_R)
        Me.GB_VALUE.Controls.Add(Me.SB)
        Me.GB_VALUE.Controls.Add(Me.B4)
        Me.GB_VALUE.Controls.Add(Me.B_T)
        Me.GB_VALUE.Controls.Add(Me.B_E)
        Me.GB_VALUE.Controls.Add(Me.TB_T)
        Me.GB_VALUE.Controls.Add(Me.B3)
        Me.GB_VALUE.Controls.Add(Me.TB_E)
        Me.GB_VALUE.Controls.Add(Me.B5)
        Me.GB_VALUE.Controls.Add(Me.TB_R)
        Me.GB_VALUE.Controls.Add(Me.B_R)
        Me.GB_VALUE.Controls.Add(Me.B2)
        Me.GB_VALUE.Controls.Add(Me.LK_TITI)
        Me.GB_VALUE.Controls.Add(Me.B_A)
        Me.GB_VALUE.Controls.Add(Me.B0)
        Me.GB_VALUE.Controls.Add(Me.B1)
        Me.GB_VALUE.Font = New System.Drawing.Font("Rockwell", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GB_VALUE.Location = New System.Drawing.Point(45, 121)
        Me.GB_VALUE.Name = "GB_VALUE"
        Me.GB_VALUE.Size = New System.Drawing.Size(719, 239)
        Me.GB_VALUE.TabIndex = 71
        Me.GB_VALUE.TabStop = False
        Me.GB_VALUE.Text = "Properties"
        '
        'NUD1
        '
        Me.NUD1.Font = New System.Drawing.Font("Stencil Std", 24.0!, System.Drawing.FontStyle.Underline)
        Me.NUD1.Location = New System.Drawing.Point(318, 36)
        Me.NUD1.Maximum = New System.Decimal(New Integer() {6, 0, 0, 0})
        Me.NUD1.Minimum = New System.Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD1.Name = "NUD1"
        Me.NUD1.Size = New System.Drawing.Size(52, 38)
        Me.NUD1.TabIndex = 62
        Me.NUD1.Value = New System.Decimal(New Integer() {3, 0, 0, 0})
        '
        'L_BAND
        '
        Me.L_BAND.BackColor = System.Drawing.Color.Transparent
        Me.L_BAND.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.L_BAND.ForeColor = System.Drawing.Color.Maroon
        Me.L_BAND.Location = New System.Drawing.Point(100, 38)
        Me.L_BAND.Name = "L_BAND"
        Me.L_BAND.Size = New System.Drawing.Size(203, 36)
        Me.L_BAND.TabIndex = 61
        Me.L_BAND.Text = "Select #Bands ="
        Me.L_BAND.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_T
        '
        Me.L_T.BackColor = System.Drawing.Color.Transparent
        Me.L_T.Font = New System.Drawing.Font("Rockwell", 18.0!, System.Drawing.FontStyle.Bold)
        Me.L_T.Location = New System.Drawing.Point(451, 17)
        Me.L_T.Name = "L_T"
        Me.L_T.Size = New System.Drawing.Size(258, 36)
        Me.L_T.TabIndex = 11
        Me.L_T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_T.Visible = False
        '
        'L_E
        '
        Me.L_E.BackColor = System.Drawing.Color.Transparent
        Me.L_E.Font = New System.Drawing.Font("Rockwell", 18.0!, System.Drawing.FontStyle.Bold)
        Me.L_E.Location = New System.Drawing.Point(190, 17)
        Me.L_E.Name = "L_E"
        Me.L_E.Size = New System.Drawing.Size(258, 36)
        Me.L_E.TabIndex = 10
        Me.L_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_E.Visible = False
        '
        'L_R
        '
        Me.L_R.BackColor = System.Drawing.Color.Transparent
        Me.L_R.Font = New System.Drawing.Font("Rockwell", 18.0!, System.Drawing.FontStyle.Bold)
        Me.L_R.Location = New System.Drawing.Point(175, 176)
        Me.L_R.Name = "L_R"
        Me.L_R.Size = New System.Drawing.Size(371, 36)
        Me.L_R.TabIndex = 9
        Me.L_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_R.Visible = False
        '
        'SB
        '
        Me.SB.Font = New System.Drawing.Font("Rockwell", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SB.Location = New System.Drawing.Point(0, 217)
        Me.SB.Name = "SB"
        Me.SB.ShowPanels = True
        Me.SB.Size = New System.Drawing.Size(719, 22)
        Me.SB.SizingGrip = False
        Me.SB.TabIndex = 8
        Me.SB.Text = "Click on Help Button to read how to use this program"
        '
        'B4
        '
        Me.B4.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B4.ForeColor = System.Drawing.Color.Black
        Me.B4.Location = New System.Drawing.Point(520, 60)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(30, 30)
        Me.B4.TabIndex = 7
        Me.B4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_T
        '
        Me.B_T.BackColor = System.Drawing.Color.Transparent
        Me.B_T.Font = New System.Drawing.Font("Rockwell", 9.0!, System.Drawing.FontStyle.Bold)
        Me.B_T.Location = New System.Drawing.Point(682, 21)
        Me.B_T.Name = "B_T"
        Me.B_T.Size = New System.Drawing.Size(24, 24)
        Me.B_T.TabIndex = 6
        Me.B_T.TabStop = False
        Me.B_T.Text = "V"
        '
        'B_E
        '
        Me.B_E.BackColor = System.Drawing.Color.Transparent
        Me.B_E.Font = New System.Drawing.Font("Rockwell", 9.0!, System.Drawing.FontStyle.Bold)
        Me.B_E.Location = New System.Drawing.Point(420, 21)
        Me.B_E.Name = "B_E"
        Me.B_E.Size = New System.Drawing.Size(24, 24)
        Me.B_E.TabIndex = 5
        Me.B_E.TabStop = False
        Me.B_E.Text = "V"
        '
        'TB_T
        '
        Me.TB_T.BackColor = System.Drawing.Color.White
        Me.TB_T.Font = New System.Drawing.Font("Rockwell", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TB_T.Location = New System.Drawing.Point(451, 19)
        Me.TB_T.Name = "TB_T"
        Me.TB_T.ReadOnly = True
        Me.TB_T.Size = New System.Drawing.Size(227, 26)
        Me.TB_T.TabIndex = 4
        Me.TB_T.Text = "100"
        Me.TB_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B3
        '
        Me.B3.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B3.ForeColor = System.Drawing.Color.Black
        Me.B3.Location = New System.Drawing.Point(488, 60)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(30, 30)
        Me.B3.TabIndex = 3
        Me.B3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_E
        '
        Me.TB_E.BackColor = System.Drawing.Color.White
        Me.TB_E.Font = New System.Drawing.Font("Rockwell", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TB_E.Location = New System.Drawing.Point(190, 19)
        Me.TB_E.Name = "TB_E"
        Me.TB_E.ReadOnly = True
        Me.TB_E.Size = New System.Drawing.Size(227, 26)
        Me.TB_E.TabIndex = 2
        Me.TB_E.Text = "5"
        Me.TB_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B5
        '
        Me.B5.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B5.ForeColor = System.Drawing.Color.Black
        Me.B5.Location = New System.Drawing.Point(600, 60)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(30, 30)
        Me.B5.TabIndex = 1
        Me.B5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_R
        '
        Me.TB_R.BackColor = System.Drawing.Color.White
        Me.TB_R.Font = New System.Drawing.Font("Rockwell", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TB_R.Location = New System.Drawing.Point(175, 141)
        Me.TB_R.Name = "TB_R"
        Me.TB_R.Size = New System.Drawing.Size(345, 29)
        Me.TB_R.TabIndex = 23
        Me.TB_R.Text = "50 Mohm"
        Me.TB_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_R
        '
        Me.B_R.BackColor = System.Drawing.Color.Transparent
        Me.B_R.Font = New System.Drawing.Font("Rockwell", 9.0!, System.Drawing.FontStyle.Bold)
        Me.B_R.Location = New System.Drawing.Point(521, 141)
        Me.B_R.Name = "B_R"
        Me.B_R.Size = New System.Drawing.Size(24, 24)
        Me.B_R.TabIndex = 19
        Me.B_R.TabStop = False
        Me.B_R.Text = "V"
        '
        'B2
        '
        Me.B2.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B2.ForeColor = System.Drawing.Color.Black
        Me.B2.Location = New System.Drawing.Point(414, 60)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(30, 30)
        Me.B2.TabIndex = 2
        Me.B2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LK_TITI
        '
        Me.LK_TITI.BackColor = System.Drawing.Color.Transparent
        Me.LK_TITI.Font = New System.Drawing.Font("Rockwell", 6.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.LK_TITI.Location = New System.Drawing.Point(564, 150)
        Me.LK_TITI.Name = "LK_TITI"
        Me.LK_TITI.Size = New System.Drawing.Size(136, 81)
        Me.LK_TITI.TabIndex = 1
        Me.LK_TITI.TabStop = True
        Me.LK_TITI.Text = "Resistor Color Code Calculator"
        Me.LK_TITI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_A
        '
        Me.B_A.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.B_A.BackColor = System.Drawing.Color.Transparent
        Me.B_A.Font = New System.Drawing.Font("Rockwell", 13.0!, System.Drawing.FontStyle.Bold)
        Me.B_A.Location = New System.Drawing.Point(175, 5)
        Me.B_A.Name = "B_A"
        Me.B_A.Size = New System.Drawing.Size(40, 27)
        Me.B_A.TabIndex = 0
        Me.B_A.TabStop = False
        Me.B_A.Text = "?"
        '
        'B0
        '
        Me.B0.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B0.ForeColor = System.Drawing.Color.Black
        Me.B0.Location = New System.Drawing.Point(338, 60)
        Me.B0.Name = "B0"
        Me.B0.Size = New System.Drawing.Size(30, 30)
        Me.B0.TabIndex = 2
        Me.B0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1
        '
        Me.B1.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.B1.ForeColor = System.Drawing.Color.Black
        Me.B1.Location = New System.Drawing.Point(376, 60)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(30, 30)
        Me.B1.TabIndex = 2
        Me.B1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Lang
        '
        Me.CB_Lang.BackColor = System.Drawing.Color.Transparent
        Me.CB_Lang.Font = New System.Drawing.Font("Rockwell", 16.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Lang.Location = New System.Drawing.Point(45, 62)
        Me.CB_Lang.Name = "CB_Lang"
        Me.CB_Lang.Size = New System.Drawing.Size(125, 28)
        Me.CB_Lang.TabIndex = 72
        Me.CB_Lang.Text = "TH / EN"
        '
        'L_Owner
        '
        Me.L_Owner.BackColor = System.Drawing.Color.Transparent
        Me.L_Owner.Font = New System.Drawing.Font("Rockwell", 6.0!, System.Drawing.FontStyle.Bold)
        Me.L_Owner.ForeColor = System.Drawing.Color.IndianRed
        Me.L_Owner.Location = New System.Drawing.Point(380, 0)
        Me.L_Owner.Name = "L_Owner"
        Me.L_Owner.Size = New System.Drawing.Size(240, 33)
        Me.L_Owner.TabIndex = 73
        Me.L_Owner.Text = "Somchai Jaidee"
        '
        'PB_R
        '
        Me.PB_R.BackColor = System.Drawing.Color.Transparent
        Me.PB_R.Image = CType(resources.GetObject("PB_R.Image"), System.Drawing.Image)
        Me.PB_R.Location = New System.Drawing.Point(149, 3)
        Me.PB_R.Name = "PB_R"
        Me.PB_R.Size = New System.Drawing.Size(210, 111)
        Me.PB_R.TabIndex = 68
        Me.PB_R.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(823, 390)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'RR
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(822, 367)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.L_Owner)
        Me.Controls.Add(Me.CB_Lang)
        Me.Controls.Add(Me.L_VERSION)
        Me.Controls.Add(Me.L_NAME)
        Me.Controls.Add(Me.PB_R)
        Me.Controls.Add(Me.GB_VALUE)
        Me.Font = New System.Drawing.Font("Rockwell", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Name = "RR"
        Me.Text = " R-READER NET"
        Me.TopMost = True
        Me.GB_VALUE.ResumeLayout(False)
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents L_NAME As System.Windows.Forms.Label
    Friend WithEvents L_VERSION As System.Windows.Forms.Label
    Friend WithEvents GB_VALUE As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CB_Lang As System.Windows.Forms.CheckBox
    Friend WithEvents L_Owner As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents L_BAND As System.Windows.Forms.Label
    Friend WithEvents L_T As System.Windows.Forms.Label
    Dim WithEvents NUD1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_E As System.Windows.Forms.Label
    Friend WithEvents L_R As System.Windows.Forms.Label
    Friend WithEvents SB As System.Windows.Forms.StatusBar
    Friend WithEvents B4 As System.Windows.Forms.Label
    Friend WithEvents B_T As System.Windows.Forms.Button
    Friend WithEvents B_E As System.Windows.Forms.Button
    Friend WithEvents TB_T As System.Windows.Forms.TextBox
    Friend WithEvents B3 As System.Windows.Forms.Label
    Friend WithEvents TB_E As System.Windows.Forms.TextBox
    Friend WithEvents B5 As System.Windows.Forms.Label
    Friend WithEvents TB_R As System.Windows.Forms.TextBox
    Friend WithEvents B_R As System.Windows.Forms.Button
    Friend WithEvents B2 As System.Windows.Forms.Label
    Friend WithEvents LK_TITI As System.Windows.Forms.LinkLabel
    Friend WithEvents B_A As System.Windows.Forms.Button
    Friend WithEvents B0 As System.Windows.Forms.Label
    Friend WithEvents B1 As System.Windows.Forms.Label
End Class

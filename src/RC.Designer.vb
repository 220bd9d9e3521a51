Partial Class RC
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

    Friend WithEvents B_Cancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RC))
        Me.C00 = New System.Windows.Forms.Label()
        Me.C01 = New System.Windows.Forms.Label()
        Me.C02 = New System.Windows.Forms.Label()
        Me.C03 = New System.Windows.Forms.Label()
        Me.C04 = New System.Windows.Forms.Label()
        Me.C05 = New System.Windows.Forms.Label()
        Me.C06 = New System.Windows.Forms.Label()
        Me.C07 = New System.Windows.Forms.Label()
        Me.C08 = New System.Windows.Forms.Label()
        Me.C09 = New System.Windows.Forms.Label()
        Me.C10 = New System.Windows.Forms.Label()
        Me.C11 = New System.Windows.Forms.Label()
        Me.C12 = New System.Windows.Forms.Label()
        Me.B_Cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'C00
        '
        Me.C00.BackColor = System.Drawing.Color.Black
        Me.C00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C00.Name = "C00"
        Me.C00.Size = New System.Drawing.Size(16, 16)
        Me.C00.TabIndex = 0
        Me.C00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C01
        '
        Me.C01.BackColor = System.Drawing.Color.Brown
        Me.C01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C01.Location = New System.Drawing.Point(16, 0)
        Me.C01.Name = "C01"
        Me.C01.Size = New System.Drawing.Size(16, 16)
        Me.C01.TabIndex = 1
        Me.C01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C02
        '
        Me.C02.BackColor = System.Drawing.Color.Red
        Me.C02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C02.Location = New System.Drawing.Point(32, 0)
        Me.C02.Name = "C02"
        Me.C02.Size = New System.Drawing.Size(16, 16)
        Me.C02.TabIndex = 2
        Me.C02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C03
        '
        Me.C03.BackColor = System.Drawing.Color.DarkOrange
        Me.C03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C03.Location = New System.Drawing.Point(48, 0)
        Me.C03.Name = "C03"
        Me.C03.Size = New System.Drawing.Size(16, 16)
        Me.C03.TabIndex = 3
        Me.C03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C04
        '
        Me.C04.BackColor = System.Drawing.Color.Yellow
        Me.C04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C04.Location = New System.Drawing.Point(64, 0)
        Me.C04.Name = "C04"
        Me.C04.Size = New System.Drawing.Size(16, 16)
        Me.C04.TabIndex = 4
        Me.C04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C05
        '
        Me.C05.BackColor = System.Drawing.Color.Green
        Me.C05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C05.Location = New System.Drawing.Point(80, 0)
        Me.C05.Name = "C05"
        Me.C05.Size = New System.Drawing.Size(16, 16)
        Me.C05.TabIndex = 5
        Me.C05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C06
        '
        Me.C06.BackColor = System.Drawing.Color.Blue
        Me.C06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C06.Location = New System.Drawing.Point(96, 0)
        Me.C06.Name = "C06"
        Me.C06.Size = New System.Drawing.Size(16, 16)
        Me.C06.TabIndex = 6
        Me.C06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C07
        '
        Me.C07.BackColor = System.Drawing.Color.Magenta
        Me.C07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C07.Location = New System.Drawing.Point(112, 0)
        Me.C07.Name = "C07"
        Me.C07.Size = New System.Drawing.Size(16, 16)
        Me.C07.TabIndex = 7
        Me.C07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C08
        '
        Me.C08.BackColor = System.Drawing.Color.Gray
        Me.C08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C08.Location = New System.Drawing.Point(128, 0)
        Me.C08.Name = "C08"
        Me.C08.Size = New System.Drawing.Size(16, 16)
        Me.C08.TabIndex = 8
        Me.C08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C09
        '
        Me.C09.BackColor = System.Drawing.Color.White
        Me.C09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C09.Location = New System.Drawing.Point(144, 0)
        Me.C09.Name = "C09"
        Me.C09.Size = New System.Drawing.Size(16, 16)
        Me.C09.TabIndex = 9
        Me.C09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C10
        '
        Me.C10.BackColor = System.Drawing.Color.Gold
        Me.C10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C10.Location = New System.Drawing.Point(160, 0)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(16, 16)
        Me.C10.TabIndex = 10
        Me.C10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C11
        '
        Me.C11.BackColor = System.Drawing.Color.Silver
        Me.C11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C11.Location = New System.Drawing.Point(176, 0)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(16, 16)
        Me.C11.TabIndex = 11
        Me.C11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C12
        '
        Me.C12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.C12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C12.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.C12.Location = New System.Drawing.Point(192, 0)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(16, 16)
        Me.C12.TabIndex = 12
        Me.C12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_Cancel
        '
        Me.B_Cancel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.B_Cancel.Location = New System.Drawing.Point(216, 0)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(48, 16)
        Me.B_Cancel.TabIndex = 13
        Me.B_Cancel.Text = "&Cancel"
        '
        'RC
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(274, 18)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.B_Cancel, Me.C12, Me.C11, Me.C10, Me.C09, Me.C08, Me.C07, Me.C06, Me.C05, Me.C04, Me.C03, Me.C02, Me.C01, Me.C00})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RC"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents C00 As System.Windows.Forms.Label
    Friend WithEvents C01 As System.Windows.Forms.Label
    Friend WithEvents C12 As System.Windows.Forms.Label
    Friend WithEvents C02 As System.Windows.Forms.Label
    Friend WithEvents C03 As System.Windows.Forms.Label
    Friend WithEvents C04 As System.Windows.Forms.Label
    Friend WithEvents C11 As System.Windows.Forms.Label
    Friend WithEvents C05 As System.Windows.Forms.Label
    Friend WithEvents C06 As System.Windows.Forms.Label
    Friend WithEvents C07 As System.Windows.Forms.Label
    Friend WithEvents C10 As System.Windows.Forms.Label
    Friend WithEvents C08 As System.Windows.Forms.Label
    Friend WithEvents C09 As System.Windows.Forms.Label

End Class

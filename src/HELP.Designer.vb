Partial Class HELP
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.L_HELP = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L_HELP
        '
        Me.L_HELP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L_HELP.Name = "L_HELP"
        Me.L_HELP.Padding = New System.Windows.Forms.Padding(8)
        Me.L_HELP.TabIndex = 0
        Me.L_HELP.Text = "1. Select #Bands: choose 3, 4, 5 or 6 bands." & vbCrLf & vbCrLf & _
            "2. Click a band to choose its colour; the resistance, tolerance and temp. coeff. follow." & vbCrLf & vbCrLf & _
            "3. Or click V beside a resistance, tolerance or temp. coeff., type a value and click V again: the bands show it." & vbCrLf & vbCrLf & _
            "4. TH / EN switches the language."
        '
        'HELP
        '
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.L_HELP)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "HELP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents L_HELP As System.Windows.Forms.Label

End Class

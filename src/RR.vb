' Converts resistor color bands to resistance, tolerance and temperature coefficient, and back,
' for strips of 3 to 6 bands. Each band's color is an index into CCOLOR stored in BANDR, and BNFMT
' gives each band position a role, which selects the BFMT row that turns the color index into an
' exponent, percent or ppm. Every path that changes BANDR ends in Show_Band, which repaints the
' six band panels and calls Calc_R to rewrite the three text boxes from the bands. B_R, B_E and
' B_T work the other way, snapping typed text to band colors. CCOLOR must be filled in RR_Load
' before NUD1 first raises ValueChanged.
Imports System.ComponentModel
Public Class RR

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Shared C_Selected As Integer
    ''' <summary>
    ''' Being Shared, these are reachable as RR.C_Click and RR.CBAND without a reference to this
    ''' form; Call_RC redraws the bands after the dialog closes only when C_Click is True.
    ''' </summary>
    Public Shared C_Click As Boolean
    ''' <summary>
    ''' Each is True while its text box (TB_R, TB_E, TB_T) is unlocked for typing; the next click of
    ''' its button locks the box and applies the value.
    ''' </summary>
    Dim R_R, R_E, R_T As Boolean
    ''' <summary>
    ''' Resistance read from TB_R when editing starts, so text that is not numeric at save time
    ''' falls back to the value shown before editing.
    ''' </summary>
    Dim TB_RO As Double
    Dim RC1 As New RC
    Dim HELP1 As New HELP
    '
    Public Shared CCOLOR(13) As Color '0 is Black
    '
    Public Shared BFMT As Integer(,) = New Integer(6, 12) {
        {99, 99, 99, 99, 99, 99, 99, 99, 99, 99, 99, 99, 99},
        {99, 1, 2, 3, 4, 5, 6, 7, 8, 9, 99, 99, 99},
        {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 99, 99, 99},
        {0, 1, 2, 3, 4, 5, 6, 99, 99, 99, -1, -2, 99},
        {0, 1, 2, 3, 4, 99, 99, 99, 99, 99, -1, -2, 99},
        {0, 1, 2, 99, 99, 99, 99, 99, 99, 99, 5, 10, 20},
        {99, 100, 50, 15, 25, 99, 10, 5, 99, 1, 99, 99, 99}}
    'format sequence; 1, 2: thousand; digit1, digit2
    '                 3, 4: mantisa; multiplier
    '                 5   : % tolerance
    '                 6   : temperature coefficient
    Public Shared BANDR(6) As Integer
    ''' <summary>
    ''' Index 0 to 5 of the band clicked last, set by Call_RC before the dialog opens.
    ''' </summary>
    Public Shared CBAND As Integer
    ''' <summary>
    ''' Band count from NUD1; Calc_R reads only the first BNUM entries of BNFMT and BANDR.
    ''' </summary>
    Public Shared BNUM As Integer
    ''' <summary>
    ''' Role of each band position: 1 or 2 a digit, 3 or 4 a multiplier read from that BFMT row, 5
    ''' tolerance, 6 temperature coefficient, 0 none. NUD1_ValueChanged replaces it with a
    ''' six-element array, one entry per panel.
    ''' </summary>
    Public Shared BNFMT(6) As Integer
    '
    Private Sub CB_Lang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Lang.CheckedChanged
        ' Only captions change; the MsgBox texts in B_E_Click and B_T_Click stay in English either
        ' way.
        If CB_Lang.Checked Then
            L_Owner.Text = "สมชาย ใจดี"
            L_NAME.Text = "โปรแกรมอ่านค่า R" '"R-READER.NET"
            GB_VALUE.Text = "คุณสมบัติ" '"Properties"
            L_BAND.Text = "เลือกจำนวนแถบสี = " '"Select #Bands = "
            L_R.Text = "ความต้านทาน(โอห์ม)"  '"Resistance (Ohms)"
            L_E.Text = "ความผิดพลาด(%)" '"Tolerance (%)"
            L_T.Text = "สัมประสิทธิ์อุณหภูมิ(ppm/C)" '"Temp. Coeff.(ppm/C)"
            SB.Text = "กดปุ่ม Help เพื่ออ่านวิธีการใช้งาน" '"Click on Help Button to read how to use this program"
        Else
            L_Owner.Text = "Somchai Jaidee"
            L_NAME.Text = "R-READER.NET"
            GB_VALUE.Text = "Properties"
            L_BAND.Text = "Select #Bands = "
            L_R.Text = "Resistance (Ohms)"
            L_E.Text = "Tolerance (%)"
            L_T.Text = "Temp. Coeff.(ppm/C)"
            SB.Text = "Click on Help Button to read how to use this program"
        End If
    End Sub
    '
    Private Sub NUD1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD1.ValueChanged
        '
        BNUM = Convert.ToInt32(NUD1.Value)
        ' Each case resets BANDR to a default strip and drops earlier band choices: brown, black,
        ' black, gold gives 10 ohms at 5% for 3 and 4 bands, and brown, black, black, black, gold,
        ' orange gives 100 ohms, 5%, 15 ppm for 5 and 6 bands.
        Select Case BNUM
            '
            ' for 3-band
            '
            Case 3 'set sequence
                '
                BNFMT = New Integer(5) {1, 2, 3, 0, 0, 0}
                '                        digit1, digit2, Mantisa, %tol, Temp.Coef.
                BANDR = New Integer(5) {1, 0, 0, 10, 0, 0}
                '
                B3.Visible = False
                B4.Visible = False
                B5.Visible = False
                ' With three bands Calc_R's loop stops at position 2, before any role 5 or 6, so
                ' these boxes are never rewritten and keep N/A.
                TB_E.Text = "N/A"
                TB_T.Text = "N/A"
                TB_E.Enabled = False
                TB_T.Enabled = False
                '
                '
                ' for 4-band
                '
            Case 4
                '                                                       
                BNFMT = New Integer(5) {1, 2, 3, 5, 0, 0}
                ' The gold in position 3 is read as tolerance (role 5), giving 5%; Calc_E fills
                ' TB_E, so only TB_T needs N/A.
                BANDR = New Integer(5) {1, 0, 0, 10, 0, 0}
                '
                B3.Visible = True
                B4.Visible = False
                B5.Visible = False
                TB_T.Text = "N/A"
                TB_E.Enabled = True
                TB_T.Enabled = False
                '
            Case 5
                '                                                       
                BNFMT = New Integer(5) {1, 2, 2, 4, 5, 0}
                ' Role 2 appears twice so the third digit takes the same digit step; the
                ' multiplier uses BFMT row 4, whose exponents run only 0 to 4 plus gold and
                ' silver.
                BANDR = New Integer(5) {1, 0, 0, 0, 10, 3}
                '
                B3.Visible = True
                B4.Visible = True
                B5.Visible = False
                TB_T.Text = "N/A"
                TB_E.Enabled = True
                TB_T.Enabled = False
                '
            Case 6
                '
                BNFMT = New Integer(5) {1, 2, 2, 4, 5, 6}
                ' Position 5 is orange, which BFMT row 6 reads as 15 ppm.
                BANDR = New Integer(5) {1, 0, 0, 0, 10, 3}
                '
                B3.Visible = True
                B4.Visible = True
                B5.Visible = True
                TB_E.Enabled = True
                TB_T.Enabled = True
        End Select
        '
        Show_Band()
    End Sub
    '
    Private Sub Show_Band()
        ' Panels are painted from BANDR and the text boxes rebuilt in one step, so the two cannot
        ' drift apart.
        B0.BackColor = CCOLOR(BANDR(0))
        B1.BackColor = CCOLOR(BANDR(1))
        B2.BackColor = CCOLOR(BANDR(2))
        B3.BackColor = CCOLOR(BANDR(3))
        B4.BackColor = CCOLOR(BANDR(4))
        B5.BackColor = CCOLOR(BANDR(5))
        Calc_R()
    End Sub
    '
    Private Sub Calc_R()
        ' Reads bands left to right: digits build a decimal number, then the multiplier scales it.
        ' Four bands yellow, violet, red, gold: 4, then 7 + 10 * 4 = 47, then 47 * 10^2 = 4700,
        ' and gold sets TB_E to 5.
        Dim R As Double = 0
        Dim i As Integer
        For i = 0 To BNUM - 1
            Select Case BNFMT(i)
                ' Thousand or Decade 
                ' x-digit hundred-Thousand
                Case 1, 2 'digit1, 2
                    ' The digit is the color index itself; BFMT rows 1 and 2 are not consulted
                    ' here.
                    R = BANDR(i) + 10 * R
                    '
                Case 3, 4 'Mantisa, Multiplier
                    ' BFMT row 3 or 4 gives the power of ten for the color: 0 upward from black,
                    ' -1 for gold, -2 for silver; 99 marks colors with no meaning in that row.
                    R = R * 10 ^ BFMT(BNFMT(i), BANDR(i))
                    '
                Case 5 'Tolerance
                    Calc_E(i)
                    '
                Case 6 'Temperature Coefficient
                    Calc_T(i)
            End Select
        Next
        ' Shown as a plain number, for example 4700 rather than 4.7k.
        TB_R.Text = CStr(R)
    End Sub
    '
    Private Sub Calc_E(ByVal N)
        ' BFMT row 5 maps brown to 1, red to 2, gold to 5, silver to 10 and color 12 to 20
        ' percent.
        TB_E.Text = BFMT(5, BANDR(N))
    End Sub
    '
    Private Sub Calc_T(ByVal N)
        ' BFMT row 6 maps brown 100, red 50, orange 15, yellow 25, blue 10, magenta 5 and white 1
        ' ppm/C.
        TB_T.Text = BFMT(6, BANDR(N))
    End Sub
    '
    Private Sub RR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'executed once
        CCOLOR(0) = Color.Black
        CCOLOR(1) = Color.Brown
        CCOLOR(2) = Color.Red
        CCOLOR(3) = Color.DarkOrange
        CCOLOR(4) = Color.Yellow
        CCOLOR(5) = Color.Green
        CCOLOR(6) = Color.Blue
        CCOLOR(7) = Color.Magenta
        CCOLOR(8) = Color.Gray
        CCOLOR(9) = Color.White
        CCOLOR(10) = Color.Gold
        CCOLOR(11) = Color.Silver
        ' Index 12 is the color B_E_Click stores for tolerances above 10%.
        CCOLOR(12) = Color.FromArgb(255, 255, 192) 'LightYellow
        ' Kept last because setting the value raises ValueChanged when it differs from the current
        ' one, and that handler paints from CCOLOR.
        NUD1.Value = 4
    End Sub
    '
    Private Sub B0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B0.Click
        ' Each panel handler passes its own position, 0 to 5.
        Call_RC(0)
    End Sub
    '
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        Call_RC(1)
    End Sub
    '
    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        Call_RC(2)
    End Sub
    '
    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        Call_RC(3)
    End Sub
    '
    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        Call_RC(4)
    End Sub
    '
    Private Sub B5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5.Click
        Call_RC(5)
    End Sub
    '
    Private Sub Call_RC(ByVal N)
        ' The shared state is set before the modal dialog opens; ShowDialog blocks until it
        ' closes.
        CBAND = N
        C_Click = False '<- just in case that was a click on another Color-band
        ' The dialog opens at this form's top-left corner.
        RC1.Location = Me.Location
        RC1.ShowDialog()
        If C_Click Then
            Show_Band()
        End If
    End Sub
    '
    Private Sub B_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_R.Click
        ' Two-click toggle: the first click unlocks TB_R on a white background, the second locks
        ' it on silver and rebuilds the bands from the typed value.
        If R_R Then 'click Save
            R_R = False
            TB_R.ReadOnly = True
            TB_R.BackColor = CCOLOR(11)

            ' Make sure that Value will be in the range of sum of sig and mul

            Dim DIGITS As Integer
            Dim FMT As Integer
            Dim TWO_DIGITS As Boolean
            If IsNumeric(TB_R.Text) Then
                TB_RO = CDbl(TB_R.Text)
                Select Case NUD1.Value
                    Case 3, 4 'set sequence
                        ' Clamp to what the strip can encode: two digits times silver up to 99
                        ' times 10^6 spans 0.1 to 9.9E+7.
                        If TB_RO <= 0.1 Then TB_RO = 0.1
                        If TB_RO > 9.9E+7 Then TB_RO = 9.9E+7
                    Case 5, 6
                        'RANGE
                        '1.00E+0 - 999.0E+4
                        ' or 9.99E+6
                        If TB_RO <= 1 Then TB_RO = 1
                        ' Three digits span 100 times silver (1) up to 999 times 10^4 (9.99E+6).
                        If TB_RO > 9.99E+6 Then TB_RO = 9.99E+6
                End Select
            End If

            ' Three and four bands hold two digits with the multiplier in position 2; five and six
            ' hold three digits with the multiplier in position 3.
            Select Case NUD1.Value
                Case 3, 4 'set sequence
                    '
                    TWO_DIGITS = True
                    '
                Case 5, 6
                    TWO_DIGITS = False
            End Select

            ' FMT is the multiplier color, picked so the quotient keeps exactly two digits (TWO_DIGITS)
            ' or three digits. Colors 10 and 11 are gold and silver. Example, 4 bands and 4700:
            ' FMT 2 gives 47, so the bands are yellow, violet, red.
            Select Case TB_RO
                Case Is < 1
                    If TWO_DIGITS Then FMT = 11 Else FMT = 0
                Case Is < 10
                    If TWO_DIGITS Then FMT = 10 Else FMT = 11
                Case Is < 100
                    If TWO_DIGITS Then FMT = 0 Else FMT = 10
                Case Is < 1000
                    If TWO_DIGITS Then FMT = 1 Else FMT = 0
                Case Is < 10000
                    If TWO_DIGITS Then FMT = 2 Else FMT = 1
                Case Is < 100000
                    If TWO_DIGITS Then FMT = 3 Else FMT = 2
                Case Is < 1000000
                    If TWO_DIGITS Then FMT = 4 Else FMT = 3
                Case Is < 10000000
                    If TWO_DIGITS Then FMT = 5 Else FMT = 4
                Case Is < 100000000
                    ' Only reached with two digits, since five and six bands were clamped to
                    ' 9.99E+6.
                    FMT = 6
            End Select
            '
            If FMT < 10 Then
                ' Int truncates, so 4790 with four bands gives 47 and the strip reads 4700;
                ' Show_Band then writes that band value back into TB_R.
                DIGITS = Int(TB_RO / (10 ^ FMT))
            Else
                ' For gold and silver, 9 - FMT gives -1 and -2, so the value is scaled up instead:
                ' 4.7 with FMT 10 gives 47. CDec drops the binary rounding of dividing by 0.1 or 0.01,
                ' so 1.2 gives 12 and not 11.
                DIGITS = Int(CDec(TB_RO / (10 ^ (9 - FMT))))
            End If
            '
            BANDR(0) = Val(Mid(CStr(DIGITS), 1, 1))
            B0.BackColor = CCOLOR(BANDR(0))
            ' Each FMT range spans one decade, so DIGITS has exactly two or three digits and Mid
            ' takes one per band; five bands and 4700 give FMT 1 and DIGITS 470, so the bands are
            ' yellow, violet, black, brown.
            BANDR(1) = Val(Mid(CStr(DIGITS), 2, 1))
            B1.BackColor = CCOLOR(BANDR(1))
            If TWO_DIGITS Then
                BANDR(2) = FMT
                B2.BackColor = CCOLOR(FMT)
            Else
                BANDR(2) = Val(Mid(CStr(DIGITS), 3, 1))
                B2.BackColor = CCOLOR(BANDR(2))
                BANDR(3) = FMT
                B3.BackColor = CCOLOR(BANDR(3))
            End If
            Show_Band()
            '
        Else 'first click Click to save
            R_R = True
            TB_R.ReadOnly = False
            TB_R.BackColor = CCOLOR(9)
            ' Stores the current value as the fallback for non-numeric text at save time.
            TB_RO = CDbl(TB_R.Text)
        End If
        '
    End Sub
    '
    Private Sub B_E_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles B_E.Click
        Dim I As Integer
        Dim E As Integer
        If BNUM = 3 Then
            MsgBox("No Tolerance band for 3-Band Resistor")
            Exit Sub
        End If
        ' Same two-click toggle as B_R_Click.
        If R_E Then 'click Save
            R_E = False
            TB_E.ReadOnly = True
            TB_E.BackColor = CCOLOR(11)
            If IsNumeric(TB_E.Text) Then
                ' Assigning the text to an Integer rounds any fraction before the range match.
                I = TB_E.Text
                ' Snaps up to the next band the strip can show: 3 gives gold (5%), 7 gives silver
                ' (10%), above 20 gives color 12 (20%). Show_Band then overwrites TB_E with the
                ' band's percent.
                Select Case I
                    Case Is <= 1
                        E = 1
                    Case Is <= 2
                        E = 2
                    Case Is <= 5
                        E = 10
                    Case Is <= 10
                        E = 11
                    Case Is <= 20
                        E = 12
                    Case Is >= 20
                        E = 12
                End Select
            Else
                ' Text that is not numeric falls back to silver, 10%.
                E = 11
            End If
            ' Tolerance goes to position 3 for four bands and position 4 for five and six, where
            ' BNFMT holds role 5.
            Select Case BNUM
                Case 4
                    BANDR(3) = E
                Case 5, 6
                    BANDR(4) = E
            End Select
            '
            Show_Band()
        Else 'first click Click to save
            R_E = True
            TB_E.ReadOnly = False
            TB_E.BackColor = CCOLOR(9)
        End If
    End Sub
    '
    Private Sub B_T_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_T.Click
        Dim I As Integer
        If BNUM <> 6 Then
            MsgBox("Temperature Coefficient is only for 6-Band Resistor")
            Exit Sub
        End If
        If R_T Then 'click Save
            R_T = False
            TB_T.ReadOnly = True
            TB_T.BackColor = CCOLOR(11)
            If IsNumeric(TB_T.Text) Then
                I = TB_T.Text
                ' Snaps up to the next coefficient a band can show: 3 gives magenta (5 ppm), 20
                ' gives yellow (25 ppm), above 50 gives brown (100 ppm).
                Select Case I
                    Case Is <= 1
                        BANDR(5) = 9
                    Case Is <= 5
                        BANDR(5) = 7
                    Case Is <= 10
                        BANDR(5) = 6
                    Case Is <= 15
                        BANDR(5) = 3
                    Case Is <= 25
                        BANDR(5) = 4
                    Case Is <= 50
                        BANDR(5) = 2
                    Case Is <= 100
                        BANDR(5) = 1
                    Case Is > 100
                        BANDR(5) = 1
                End Select
            Else
                ' Text that is not numeric falls back to orange, 15 ppm.
                BANDR(5) = 3
            End If
            '
            Show_Band()
        Else 'first click Click to save
            R_T = True
            TB_T.ReadOnly = False
            TB_T.BackColor = CCOLOR(9)
        End If
    End Sub
    '
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' After L_Owner enables the timer, the next tick shows PictureBox1 and sets a 10-second
        ' interval; the tick after that hides it, stops the timer and restores 1 second for the
        ' next click.
        If PictureBox1.Visible Then
            PictureBox1.Visible = False
            Timer1.Enabled = False
            Timer1.Interval = 1000
        Else
            PictureBox1.Visible = True
            Timer1.Interval = 10000
        End If
    End Sub
    '
    Private Sub L_Owner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Owner.Click
        Timer1.Enabled = True
    End Sub
    '
    Private Sub LK_TITI_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LK_TITI.LinkClicked
        System.Diagnostics.Process.Start("http://www.resistor-tools.example/r-reader")
    End Sub
    '
    Private Sub B_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_A.Click
        '' inform how to use
        HELP1.Location = New Point(Me.Location.X + (Me.Width - HELP1.Width) / 2, Me.Location.Y)
        ' The line above centers the dialog horizontally over this form with the top edges
        ' aligned; ShowDialog keeps this form blocked until the dialog closes.
        HELP1.ShowDialog()
    End Sub
End Class

''' <summary>
''' A modal picker with thirteen buttons, C00 to C12, where each button's click handler passes that
''' button's number to Return_Color_Selected. That method writes the number into RR fields and
''' closes the dialog with OK. Cancel clears RR.C_Click and closes with Cancel. The choice is left
''' in RR fields rather than returned. On load, each button is enabled only when the BFMT entry at
''' its number, for the format of the current band RR.CBAND, is not 99.
''' </summary>
Public Class RC

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim RC_Status As System.Array
    Dim RC_Type As Integer
    ''' <summary>
    ''' Only the click flag is reset here, so RR.C_Selected and RR.BANDR keep whatever values they
    ''' held before the dialog opened.
    ''' </summary>
    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        RR.C_Click = False
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' The handlers differ only in the index passed, which matches the button's numeric suffix.
    ''' </summary>
    Private Sub C00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C00.Click
        Return_Color_Selected(0)
    End Sub

    Private Sub C01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C01.Click
        Return_Color_Selected(1)
    End Sub


    Private Sub C02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C02.Click
        Return_Color_Selected(2)
    End Sub

    Private Sub C03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C03.Click
        Return_Color_Selected(3)
    End Sub

    Private Sub C04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C04.Click
        Return_Color_Selected(4)
    End Sub

    Private Sub C05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C05.Click
        Return_Color_Selected(5)
    End Sub

    Private Sub C06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C06.Click
        Return_Color_Selected(6)
    End Sub

    Private Sub C07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C07.Click
        Return_Color_Selected(7)
    End Sub

    Private Sub C08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C08.Click
        Return_Color_Selected(8)
    End Sub

    Private Sub C09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C09.Click
        Return_Color_Selected(9)
    End Sub

    Private Sub C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click
        Return_Color_Selected(10)
    End Sub

    Private Sub C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C11.Click
        Return_Color_Selected(11)
    End Sub

    Private Sub C12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C12.Click
        Return_Color_Selected(12)
    End Sub

    ''' <summary>
    ''' The index goes both to RR.C_Selected and into the RR.BANDR slot of the current band;
    ''' clicking C05 while RR.CBAND is 2 sets RR.BANDR(2) to 5.
    ''' </summary>
    Private Sub Return_Color_Selected(ByVal RCS)
        RR.C_Selected = RCS
        RR.C_Click = True
        RR.BANDR(RR.CBAND) = RCS
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Setting DialogResult ends the dialog, so each ShowDialog raises Load again and the swatches
    ''' follow the band that opened the window.
    ''' </summary>
    Private Sub RC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The band is first mapped through RR.BNFMT to a format row; if RR.BNFMT(RR.CBAND) is 3
        ' and RR.BFMT(3, 7) is 99, only C07 among these is disabled.
        C00.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 0) <> 99)
        C01.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 1) <> 99)
        C02.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 2) <> 99)
        C03.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 3) <> 99)
        C04.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 4) <> 99)
        C05.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 5) <> 99)
        C06.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 6) <> 99)
        C07.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 7) <> 99)
        C08.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 8) <> 99)
        C09.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 9) <> 99)
        C10.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 10) <> 99)
        C11.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 11) <> 99)
        C12.Enabled = (RR.BFMT(RR.BNFMT(RR.CBAND), 12) <> 99)
    End Sub

End Class

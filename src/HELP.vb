''' <summary>
''' How-to-use window, opened by the "?" button on RR and closed with its close box.
''' </summary>
Public Class HELP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class

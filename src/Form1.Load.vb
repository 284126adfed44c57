Partial Public Class Form1

    Dim jazyk As String = "cz"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        vyslU.Text = Nothing
        vyslD.Text = Nothing
        ' Case-sensitive match on the region part, so "cs-CZ" gives Czech, while a neutral "cs" or
        ' any other culture falls back to English.
        If Not System.Threading.Thread.CurrentThread.CurrentCulture.Name.Contains("CZ") Then
            jazyk = "en"
        End If
        ' The inputs take a decimal comma in either language, so numbers are read and shown in a
        ' culture that uses it.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("cs-CZ")
        Select Case jazyk
            Case "cz"
                ' Applies the language by raising the menu item's Click handler.
                Cesky.PerformClick()

            Case "en"
                English.PerformClick()
        End Select
        Me.BackColor = Color.FromArgb(212, 208, 200)
    End Sub
End Class

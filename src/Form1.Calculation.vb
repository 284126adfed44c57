Partial Public Class Form1

    Private Sub vypocetUP()
        ' Each failing statement is skipped and execution continues. An empty or unparsable field
        ' makes CSng throw, so that variable keeps its starting 0 and its box shows a formatted 0.
        ' Division by zero on Single or Double values does not throw; it yields an infinite or NaN
        ' value that flows into the later steps.
        On Error Resume Next
        Dim ILmin As Double = 0
        Dim ILmax As Double = 0
        Dim proudy As Double()
        'vypocet dmax
        Dim dmax As Double
        ' CSng parses using the current culture, which Form1_Load sets to one that reads the comma
        ' allowed by the key filter as a decimal point. Example: C4=10, C9=2, C6=3, C10=1
        ' gives dmax = 1 - 8/4 = -1.
        dmax = 1 - (CSng(C4u.Text) - CSng(C9u.Text)) / (CSng(C6u.Text) + CSng(C10u.Text))
        C14u.Text = Format(dmax, "0.00")

        'vypocet dmin
        Dim dmin As Double
        dmin = 1 - (CSng(C5u.Text) - CSng(C9u.Text)) / (CSng(C6u.Text) + CSng(C10u.Text))
        C15u.Text = Format(dmin, "0.00")

        'vypocet Lmax
        Dim Lmax As Double
        ' Dividing by 1000 and multiplying by 10^6 amounts to multiplying by 1000. Example:
        ' (C5-C9)=4, dmin=0.5, C8=2, C11=1 gives 4*0.5/2/1*1000 = 1000.
        Lmax = (CSng(C5u.Text) - CSng(C9u.Text)) * dmin / CSng(C8u.Text) / CSng(C11u.Text) / 1000 * 10 ^ 6
        C16u.Text = Format(Lmax, "0.0")

        'vypocet Lmin
        Dim Lmin As Double
        Lmin = (CSng(C4u.Text) - CSng(C9u.Text)) * dmax / CSng(C8u.Text) / CSng(C11u.Text) / 1000 * 10 ^ 6
        C17u.Text = Format(Lmin, "0.0")

        'vypocet DIvystmin
        Dim DIvystmin As Double
        ' This needs Lmax from the step above. When Lmax is 0, DIvystmin becomes infinite or NaN.
        DIvystmin = (CSng(C4u.Text) - CSng(C9u.Text)) * dmax / (CSng(C11u.Text) * 1000) / (Lmax / 10 ^ 6)
        C18u.Text = Format(DIvystmin, "0.000")

        'vypocet ILmaxUvstmax
        Dim ILmaxUvstmax As Double = 0
        ' When dmin equals 1, the divisor is 0 and ILmaxUvstmax becomes infinite.
        ILmaxUvstmax = CSng(C7u.Text) / (1 - dmin) + CSng(C8u.Text) / 2
        C21u.Text = Format(ILmaxUvstmax, "0.000")

        'vypocet ILminUvstmax
        Dim ILminUvstmax As Double = 0
        ILminUvstmax = ILmaxUvstmax - CSng(C8u.Text)
        C22u.Text = Format(ILminUvstmax, "0.000")

        'vypocet ILmaxUvstmin
        Dim ILmaxUvstmin As Double = 0
        ILmaxUvstmin = CSng(C7u.Text) / (1 - dmax) + DIvystmin / 2
        C19u.Text = Format(ILmaxUvstmin, "0.000")

        'vypocet ILminUvstmin
        Dim ILminUvstmin As Double = 0
        ' Because ILminUvstmin = ILmaxUvstmin - DIvystmin, the term ILmaxUvstmin - ILminUvstmin in
        ' ILefmax below equals DIvystmin.
        ILminUvstmin = ILmaxUvstmin - DIvystmin
        C20u.Text = Format(ILminUvstmin, "0.000")

        'vypocet WL
        Dim WL As Double = 0
        ' This uses ILmaxUvstmin, so it must stay after the ILmaxUvstmin step.
        WL = 0.5 * Lmax * ILmaxUvstmin ^ 2

        C23u.Text = Format(WL, "0")

        'vypocet ILefmax
        Dim ILefmax As Double = 0
        ' The radicand I² - I·d + d²/3 (with I = ILmaxUvstmin, d = ILmaxUvstmin - ILminUvstmin) is
        ' never negative for finite values, because its discriminant in I is -d²/3. Example: I=2, d=1
        ' gives sqrt(7/3) ≈ 1.528.
        ILefmax = ((ILmaxUvstmin - ILminUvstmin) ^ 2 / 3 - ILmaxUvstmin * (ILmaxUvstmin - ILminUvstmin) + ILmaxUvstmin ^ 2) ^ 0.5
        C24u.Text = Format(ILefmax, "0.000")

        ' Only the smallest and largest of these four currents feed the field strengths below.
        proudy = {ILmaxUvstmax, ILminUvstmax, ILmaxUvstmin, ILminUvstmin}

        ILmax = proudy.Max()
        ILmin = proudy.Min()


        'vypocet Hmin, Hmax
        Dim Hmin As Double = 0
        Hmin = (ILmin * CSng(H15u.Text) / CSng(H16u.Text)) * 1000
        H22u.Text = Format(Hmin, "0")

        Dim Hmax As Double = 0
        Hmax = (ILmax * CSng(H15u.Text) / CSng(H16u.Text)) * 1000
        H23u.Text = Format(Hmax, "0")

        'vypocet Bmin, Bmax
        Dim Bmin As Double = 0
        ' 4*3.14159*10^-7 ≈ 1.2566e-6, so with the *1000 this is Bmin ≈ H14 * Hmin * 1.2566e-3.
        Bmin = CSng(H14u.Text) * 4 * 3.14159 * (10 ^ -7) * Hmin * 1000
        H24u.Text = Format(Bmin, "0")

        Dim Bmax As Double = 0
        Bmax = CSng(H14u.Text) * 4 * 3.14159 * (10 ^ -7) * Hmax * 1000
        H25u.Text = Format(Bmax, "0")

        'vypocet DB
        Dim DB As Double = 0
        ' Hmax is built from the maximum and Hmin from the minimum, so the sign of DB follows the
        ' signs of H14, H15 and H16.
        DB = Bmax - Bmin
        H26u.Text = Format(DB, "0")

        'vypocet Pcu
        Dim Pcu As Double = 0
        ' Example: H17=2, ILefmax=1.5 gives Pcu = 4.5.
        Pcu = CSng(H17u.Text) * ILefmax ^ 2
        L22u.Text = Format(Pcu, "0.00")

        Dim velikost As String = ""

        ' The thresholds must stay in ascending order because the first true branch wins. Example:
        ' WL=150 gives "1-2", and 1640 gives ">4". A NaN WL fails every comparison and ends in
        ' ">4".
        If WL < 120 Then
            velikost = "1"
        ElseIf WL < 175 Then
            velikost = "1-2"
        ElseIf WL < 200 Then
            velikost = "2"
        ElseIf WL < 380 Then
            velikost = "2-3"
        ElseIf WL < 450 Then
            velikost = "3"
        ElseIf WL < 600 Then
            velikost = "3-4"
        ElseIf WL < 750 Then
            velikost = "4"
        ElseIf WL < 1640 Then
            velikost = ">=4"
        Else
            velikost = ">4"
        End If


        ' The label shows the text in vysledek followed directly by the class.
        vyslU.Text = vysledek + velikost
    End Sub

    Private Sub vypocetDOWN()
        On Error Resume Next
        Dim ILmin As Double = 0
        Dim ILmax As Double = 0
        Dim proudy As Double()
        'vypocet dmax
        Dim dmax As Double
        ' Example: C6=3, C10=1, C4=10, C9=2 gives dmax = 4/8 = 0.5.
        dmax = (CSng(C6d.Text) + CSng(C10d.Text)) / (CSng(C4d.Text) - CSng(C9d.Text))
        C14d.Text = Format(dmax, "0.00")

        'vypocet dmin
        Dim dmin As Double
        dmin = (CSng(C6d.Text) + CSng(C10d.Text)) / (CSng(C5d.Text) - CSng(C9d.Text))
        C15d.Text = Format(dmin, "0.00")

        'vypocet Lmax
        Dim Lmax As Double
        Lmax = (CSng(C5d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * dmin / CSng(C8d.Text) / (CSng(C11d.Text) * 1000) * 10 ^ 6
        C16d.Text = Format(Lmax, "0.0")

        'vypocet Lmin
        Dim Lmin As Double
        Lmin = (CSng(C4d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * dmax / CSng(C8d.Text) / (CSng(C11d.Text) * 1000) * 10 ^ 6
        C17d.Text = Format(Lmin, "0.0")

        'vypocet DIvystmin
        Dim DIvystmin As Double
        ' This needs Lmax from above. When Lmax is 0, DIvystmin becomes infinite or NaN.
        DIvystmin = (CSng(C4d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * dmax / (CSng(C11d.Text) * 1000) / (Lmax * 10 ^ -6)
        C18d.Text = Format(DIvystmin, "0.000")

        'vypocet ILminUvstmin
        Dim ILminUvstmin As Double = 0
        ' ILminUvstmin must be computed before ILmaxUvstmin, which adds DIvystmin to it.
        ILminUvstmin = CSng(C7d.Text) - DIvystmin / 2
        C20d.Text = Format(ILminUvstmin, "0.000")

        'vypocet ILmaxUvstmin
        Dim ILmaxUvstmin As Double = 0
        ILmaxUvstmin = ILminUvstmin + DIvystmin
        C19d.Text = Format(ILmaxUvstmin, "0.000")

        'vypocet ILminUvstmax
        Dim ILminUvstmax As Double = 0
        ILminUvstmax = CSng(C7d.Text) - CSng(C8d.Text) / 2
        C22d.Text = Format(ILminUvstmax, "0.000")

        'vypocet ILmaxUvstmax
        Dim ILmaxUvstmax As Double = 0
        ILmaxUvstmax = ILminUvstmax + CSng(C8d.Text)
        C21d.Text = Format(ILmaxUvstmax, "0.000")

        'vypocet WL
        Dim WL As Double = 0
        WL = 0.5 * Lmax * ILmaxUvstmax ^ 2
        ' The "#" pattern leaves the box empty when WL rounds to zero, whereas "0" is used for
        ' the upper variant.
        C23d.Text = Format(WL, "#")

        'vypocet ILefmax
        Dim ILefmax As Double = 0
        ' Here ILmaxUvstmax - ILminUvstmax equals C8d, so the radicand stays non-negative as in the
        ' upper variant.
        ILefmax = ((ILmaxUvstmax - ILminUvstmax) ^ 2 / 3 - ILmaxUvstmax * (ILmaxUvstmax - ILminUvstmax) + ILmaxUvstmax ^ 2) ^ 0.5
        C24d.Text = Format(ILefmax, "0.000")

        proudy = {ILmaxUvstmin, ILminUvstmin, ILmaxUvstmax, ILminUvstmax}

        ILmax = proudy.Max()
        ILmin = proudy.Min()


        'vypocet Hmin, Hmax
        Dim Hmin As Double = 0
        Hmin = (ILmin * CSng(H15d.Text) / CSng(H16d.Text)) * 1000
        H22d.Text = Format(Hmin, "0")

        Dim Hmax As Double = 0
        Hmax = (ILmax * CSng(H15d.Text) / CSng(H16d.Text)) * 1000
        H23d.Text = Format(Hmax, "0")

        'vypocet Bmin, Bmax
        Dim Bmin As Double = 0
        Bmin = CSng(H14d.Text) * 4 * 3.14159 * (10 ^ -7) * Hmin * 1000
        H24d.Text = Format(Bmin, "0")

        Dim Bmax As Double = 0
        Bmax = CSng(H14d.Text) * 4 * 3.14159 * (10 ^ -7) * Hmax * 1000
        H25d.Text = Format(Bmax, "0")

        'vypocet DB
        Dim DB As Double = 0
        DB = Bmax - Bmin
        H26d.Text = Format(DB, "0")

        'vypocet Pcu
        Dim Pcu As Double = 0
        Pcu = CSng(H17d.Text) * ILefmax ^ 2
        L22d.Text = Format(Pcu, "0.00")

        Dim velikost As String = ""

        If WL < 120 Then
            velikost = "1"
        ElseIf WL < 175 Then
            velikost = "1-2"
        ElseIf WL < 200 Then
            velikost = "2"
        ElseIf WL < 380 Then
            velikost = "2-3"
        ElseIf WL < 450 Then
            velikost = "3"
        ElseIf WL < 600 Then
            velikost = "3-4"
        ElseIf WL < 750 Then
            velikost = "4"
        ElseIf WL < 1640 Then
            velikost = ">=4"
        Else
            velikost = ">4"
        End If


        vyslD.Text = vysledek + velikost
    End Sub

    Private Sub email_Click(sender As Object, e As EventArgs) Handles email.Click
        ' The label text is used as the address of a mailto URI.
        System.Diagnostics.Process.Start(String.Format("mailto:{0}", email.Text))
    End Sub

    Private Sub web_Click(sender As Object, e As EventArgs) Handles web.Click
        System.Diagnostics.Process.Start(web.Text)
    End Sub

    Private Sub mouse_leave(sender As Object, e As EventArgs) Handles web.MouseLeave, email.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub mouse_move(sender As Object, e As MouseEventArgs) Handles web.MouseMove, email.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OProgramu_Click(sender As Object, e As EventArgs) Handles OProgramu.Click
        MsgBox(about, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text)
    End Sub

    Private Sub Cesky_Click(sender As Object, e As EventArgs) Handles Cesky.Click
        set_lang("cz")
        English.Checked = False
        Cesky.Checked = True
    End Sub

    Private Sub English_Click(sender As Object, e As EventArgs) Handles English.Click
        set_lang("en")
        Cesky.Checked = False
        English.Checked = True
    End Sub

    Private Sub textbox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles C3u.KeyPress, C11u.KeyPress, C10u.KeyPress, C9u.KeyPress, C8u.KeyPress,
                C7u.KeyPress, C6u.KeyPress, C5u.KeyPress, C4u.KeyPress,
                H14u.KeyPress, H15u.KeyPress, H16u.KeyPress, H17u.KeyPress


        ' Typed input is limited to digits, the comma and backspace.
        Dim cislice As String = "0123456789," ' povolene znaky
        If cislice.IndexOf(e.KeyChar) = -1 AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

    End Sub

    Private Sub text_TextChanged(sender As Object, e As EventArgs) Handles _
         C3u.TextChanged, C11u.TextChanged, C10u.TextChanged, C9u.TextChanged,
         C8u.TextChanged, C7u.TextChanged, C6u.TextChanged, C5u.TextChanged, C4u.TextChanged,
         H14u.TextChanged, H15u.TextChanged, H16u.TextChanged, H17u.TextChanged
        ' This recalculates the whole upper variant on every change to any of its fields, so
        ' half-typed values pass through the error handling in vypocetUP.
        vypocetUP()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Private Sub C3d_TextChanged(sender As Object, e As EventArgs) Handles _
         C11d.TextChanged, C10d.TextChanged, C9d.TextChanged, C8d.TextChanged,
         C7d.TextChanged, C6d.TextChanged, C5d.TextChanged, C4d.TextChanged, C3d.TextChanged,
         H14d.TextChanged, H15d.TextChanged, H16d.TextChanged, H17d.TextChanged
        ' Every change to a lower field recalculates the whole lower variant.
        vypocetDOWN()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

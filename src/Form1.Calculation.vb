Partial Public Class Form1

    Private Sub vypocetUP()
        ' Each failing statement is skipped and execution continues. An empty or unparsable field
        ' makes CSng throw, so that variable keeps its starting 0 and its box shows a formatted 0.
        ' Division by zero on Single or Double values does not throw; it yields an infinite or NaN
        ' value that flows into the later steps.
        On Error Resume Next
        Dim nmin As Double = 0
        Dim nmax As Double = 0
        Dim pom As Double()
        'vypocet a(u)
        Dim au As Double
        ' CSng parses using the current culture, which Form1_Load sets to one that reads the comma
        ' allowed by the key filter as a decimal point. Example: C4=10, C9=2, C6=3, C10=1
        ' gives au = 1 - 8/4 = -1.
        au = 1 - (CSng(C4u.Text) - CSng(C9u.Text)) / (CSng(C6u.Text) + CSng(C10u.Text))
        C14u.Text = Format((au), "0.00")

        'vypocet a(a)
        Dim aa As Double
        aa = 1 - (CSng(C5u.Text) - CSng(C9u.Text)) / (CSng(C6u.Text) + CSng(C10u.Text))
        C15u.Text = Format((aa), "0.00")

        'vypocet sigmau
        Dim sigmau As Double
        ' Dividing by 1000 and multiplying by 10^6 amounts to multiplying by 1000. Example:
        ' (C5-C9)=4, aa=0.5, C8=2, C11=1 gives 4*0.5/2/1*1000 = 1000.
        sigmau = (CSng(C5u.Text) - CSng(C9u.Text)) * aa / CSng(C8u.Text) / CSng(C11u.Text) / 1000 * 10 ^ 6
        C16u.Text = Format((sigmau), "0.0")

        'vypocet sigmaa
        Dim sigmaa As Double
        sigmaa = (CSng(C4u.Text) - CSng(C9u.Text)) * au / CSng(C8u.Text) / CSng(C11u.Text) / 1000 * 10 ^ 6
        C17u.Text = Format((sigmaa), "0.0")

        'vypocet krivosti
        Dim Cu As Double
        ' This needs sigmau from the step above. When sigmau is 0, Cu becomes infinite or NaN.
        Cu = (CSng(C4u.Text) - CSng(C9u.Text)) * au / (CSng(C11u.Text) * 1000) / (sigmau / 10 ^ 6)
        C18u.Text = Format((Cu), "0.000")

        'vypocet ep
        Dim ep As Double = 0
        ' When aa equals 1, the divisor is 0 and ep becomes infinite.
        ep = CSng(C7u.Text) / (1 - aa) + CSng(C8u.Text) / 2
        C21u.Text = Format((ep), "0.000")

        'xo
        Dim xo As Double = 0
        xo = ep - CSng(C8u.Text)
        C22u.Text = Format((xo), "0.000")

        'vypocet em
        Dim em As Double = 0
        em = CSng(C7u.Text) / (1 - au) + Cu / 2
        C19u.Text = Format((em), "0.000")

        'xu
        Dim xu As Double = 0
        ' Because xu = em - Cu, the term em - xu in ex below equals Cu.
        xu = em - Cu
        C20u.Text = Format((xu), "0.000")

        'vypocet mmax
        Dim mmax As Double = 0
        ' This uses em, so it must stay after the em step.
        mmax = 0.5 * sigmau * em ^ 2

        C23u.Text = Format((mmax), "0")

        'vypocet ex
        Dim ex As Double = 0
        ' The radicand em² - em·d + d²/3 (with d = em - xu) is never negative for finite values,
        ' because its discriminant in em is -d²/3. Example: em=2, d=1 gives sqrt(7/3) ≈ 1.528.
        ex = ((((em - xu) ^ 2) / 3 - em * (em - xu) + (em ^ 2)) ^ 0.5)
        C24u.Text = Format((ex), "0.000")

        ' Only the smallest and largest of these four positions feed the torques below.
        pom = {ep, xo, em, xu}

        nmax = pom.Max()
        nmin = pom.Min()


        'kroucici moment od tlaku
        Dim Mbc As Double = 0
        Mbc = (nmin * CSng(H15u.Text) / CSng(H16u.Text)) * 1000
        H22u.Text = Format((Mbc), "0")

        Dim Mbmax As Double = 0
        Mbmax = (nmax * CSng(H15u.Text) / CSng(H16u.Text)) * 1000
        H23u.Text = Format((Mbmax), "0")

        'kroutici moment od sateni
        Dim Mc As Double = 0
        ' 4*3.14159*10^-7 ≈ 1.2566e-6, so with the *1000 this is Mc ≈ H14 * Mbc * 1.2566e-3.
        Mc = CSng(H14u.Text) * 4 * 3.14159 * (10 ^ -7) * Mbc * 1000
        H24u.Text = Format((Mc), "0")

        Dim Mm As Double = 0
        Mm = CSng(H14u.Text) * 4 * 3.14159 * (10 ^ -7) * Mbmax * 1000
        H25u.Text = Format((Mm), "0")

        'kroutici moment od pretoceni
        Dim Mp As Double = 0
        ' Mbmax is built from the maximum and Mbc from the minimum, so the sign of Mp follows the
        ' signs of H14, H15 and H16.
        Mp = (Mm) - (Mc)
        H26u.Text = Format((Mp), "0")

        'vypocteni pomoci pro nastaveni ulohy
        Dim W As Double = 0
        ' Example: H17=2, ex=1.5 gives W = 4.5.
        W = CSng(H17u.Text) * (ex ^ 2)
        L22u.Text = Format((W), "0.00")

        Dim vyslsila As String = ""

        ' The thresholds must stay in ascending order because the first true branch wins. Example:
        ' mmax=150 gives "1-2", and 1640 gives ">4". A NaN mmax fails every comparison and ends in
        ' ">4".
        If (mmax) < 120 Then
            vyslsila = "1"
        ElseIf (mmax) < 175 Then
            vyslsila = "1-2"
        ElseIf (mmax) < 200 Then
            vyslsila = "2"
        ElseIf (mmax) < 380 Then
            vyslsila = "2-3"
        ElseIf (mmax) < 450 Then
            vyslsila = "3"
        ElseIf (mmax) < 600 Then
            vyslsila = "3-4"
        ElseIf (mmax) < 750 Then
            vyslsila = "4"
        ElseIf (mmax) < 1640 Then
            vyslsila = ">=4"
        Else
            vyslsila = ">4"
        End If


        ' The label shows the text in vysledek followed directly by the class.
        vyslU.Text = vysledek + vyslsila
    End Sub

    Private Sub vypocetDOWN()
        On Error Resume Next
        Dim nmin As Double = 0
        Dim nmax As Double = 0
        Dim pom As Double()
        'vypocet a(u)
        Dim ad As Double
        ' Example: C6=3, C10=1, C4=10, C9=2 gives ad = 4/8 = 0.5.
        ad = (CSng(C6d.Text) + CSng(C10d.Text)) / (CSng(C4d.Text) - CSng(C9d.Text))
        C14d.Text = Format((ad), "0.00")

        'vypocet a(a)
        Dim aa As Double
        aa = (CSng(C6d.Text) + CSng(C10d.Text)) / (CSng(C5d.Text) - CSng(C9d.Text))
        C15d.Text = Format((aa), "0.00")

        'vypocet sigmau
        Dim sigmad As Double
        sigmad = (CSng(C5d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * aa / CSng(C8d.Text) / (CSng(C11d.Text) * 1000) * 10 ^ 6
        C16d.Text = Format((sigmad), "0.0")

        'vypocet sigmaa
        Dim sigmaa As Double
        sigmaa = (CSng(C4d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * ad / CSng(C8d.Text) / (CSng(C11d.Text) * 1000) * 10 ^ 6
        C17d.Text = Format((sigmaa), "0.0")

        'vypocet krivosti
        Dim Cd As Double
        ' This needs sigmad from above. When sigmad is 0, Cd becomes infinite or NaN.
        Cd = (CSng(C4d.Text) - CSng(C9d.Text) - (CSng(C6d.Text) + CSng(C10d.Text))) * ad / (CSng(C11d.Text) * 1000) / (sigmad * 10 ^ -6)
        C18d.Text = Format((Cd), "0.000")

        'vypocet epd
        Dim epd As Double = 0
        ' epd must be computed before epa, which adds Cd to it.
        epd = CSng(C7d.Text) - Cd / 2
        C20d.Text = Format((epd), "0.000")

        'vypocet epa
        Dim epa As Double = 0
        epa = epd + Cd
        C19d.Text = Format((epa), "0.000")

        'vypocet emd
        Dim emd As Double = 0
        emd = CSng(C7d.Text) - CSng(C8d.Text) / 2
        C22d.Text = Format((emd), "0.000")

        'vypocet ema
        Dim ema As Double = 0
        ema = emd + CSng(C8d.Text)
        C21d.Text = Format((ema), "0.000")

        'vypocet mmax
        Dim mmax As Double = 0
        mmax = 0.5 * sigmad * ema ^ 2
        ' The "#" pattern leaves the box empty when mmax rounds to zero, whereas "0" is used for
        ' the upper variant.
        C23d.Text = Format((mmax), "#")

        'vypocet ex
        Dim ex As Double = 0
        ' Here ema - emd equals C8d, so the radicand stays non-negative as in the upper variant.
        ex = ((((ema - emd) ^ 2) / 3 - ema * (ema - emd) + (ema ^ 2)) ^ 0.5)
        C24d.Text = Format((ex), "0.000")

        pom = {epa, epd, ema, emd}

        nmax = pom.Max()
        nmin = pom.Min()


        'kroucici moment od tlaku
        Dim Mbc As Double = 0
        Mbc = (nmin * CSng(H15d.Text) / CSng(H16d.Text)) * 1000
        H22d.Text = Format((Mbc), "0")

        Dim Mbmax As Double = 0
        Mbmax = (nmax * CSng(H15d.Text) / CSng(H16d.Text)) * 1000
        H23d.Text = Format((Mbmax), "0")

        'kroutici moment od sateni
        Dim Mc As Double = 0
        Mc = (CSng(H14d.Text) * 4 * 3.14159 * (10 ^ -7) * Mbc * 1000)
        H24d.Text = Format((Mc), "0")

        Dim Mm As Double = 0
        Mm = (CSng(H14d.Text) * 4 * 3.14159 * (10 ^ -7) * Mbmax * 1000)
        H25d.Text = Format((Mm), "0")

        'kroutici moment od pretoceni
        Dim Mp As Double = 0
        Mp = (Mm - Mc)
        H26d.Text = Format((Mp), "0")

        'vypocteni pomoci pro nastaveni ulohy
        Dim W As Double = 0
        W = CSng(H17d.Text) * (ex ^ 2)
        L22d.Text = Format((W), "0.00")

        Dim vyslsila As String = ""

        If mmax < 120 Then
            vyslsila = "1"
        ElseIf mmax < 175 Then
            vyslsila = "1-2"
        ElseIf mmax < 200 Then
            vyslsila = "2"
        ElseIf mmax < 380 Then
            vyslsila = "2-3"
        ElseIf mmax < 450 Then
            vyslsila = "3"
        ElseIf mmax < 600 Then
            vyslsila = "3-4"
        ElseIf mmax < 750 Then
            vyslsila = "4"
        ElseIf mmax < 1640 Then
            vyslsila = ">=4"
        Else
            vyslsila = ">4"
        End If


        vyslD.Text = vysledek + vyslsila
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

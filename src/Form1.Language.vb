' Sets every language-dependent caption, tooltip and text field of the form for the up and down
' converter tabs, then applies rich-text formatting and reruns both calculations. set_lang first
' assigns plain strings per language, then formats characters by position in RichTextBox controls:
' symbol glyphs, bold initials and lowered subscript tails. Last, it calls vypocetUP and
' vypocetDOWN. The formatting step indexes into the text just assigned, so the captions and the
' character offsets used below must be kept in step whenever either changes.
Partial Public Class Form1

    ''' <summary>
    ''' jazyk is matched against exactly "cz" and "en". Each branch writes the same set of controls
    ''' and fields, so the form ends up fully in one language. The shared formatting block and both
    ''' recalculations run after the Select whatever the argument was.
    ''' </summary>
    Private Sub set_lang(ByVal jazyk As String)
        ' There is no Case Else, so any other code, including an empty string, leaves every
        ' caption as it was. The formatting and recalculation below still run on the old texts.
        Select Case jazyk
            Case "cz"
                Button1.Text = "Konec"
                ' about is a form-level field rebuilt on each language switch. The paragraphs and
                ' lines are joined with vbCrLf, so the text keeps its line breaks wherever it is
                ' displayed.
                about = "Program po zadání požadovaných vstupních a výstupních parametrů měniče vypočítá potřebnou střídu impulsů pro budící spínací tranzistor a parametry nutné pro základní návrh tlumivky - tedy její indukčnost, proud a rovněž magnetickou energii, kterou musí být schopna akumulovat." & vbCrLf & vbCrLf & "GARSAZO, spol. s r.o." & vbCrLf & "Hlavní 1/1" & vbCrLf & "100 00 Město" & vbCrLf & "info@firma.example" & vbCrLf & "www.firma.example"
                ' Only the other language item is cleared here. Nothing in this method sets the
                ' chosen item's Checked state, so the two items stay exclusive only if that is
                ' done elsewhere.
                English.Checked = False
                OProgramu.Text = "O programu"
                ' vysledek is a form-level prefix string ending in " : ". Unlike the label
                ' captions it is not shown by this method, and the language is stored in this
                ' field alone.
                vysledek = "Doporučená velikost tlumivky řady GARSAZO : "
                ' Text here is the form's own title bar caption, since it is unqualified inside
                ' Form1.
                Text = "Návrh tlumivky Up / Down akumulačního měniče"
                ' TabPage1 carries the up (boost) inputs and results, the controls ending in U.
                ' TabPage2 carries the down ones, ending in D.
                TabPage1.Text = "Vzestupný"
                TabPage2.Text = "Sestupný"
                zadaniU.Text = "Zadání"
                vysledkyU.Text = "Výsledky"
                zadaniD.Text = "Zadání"
                vysledkyD.Text = "Výsledky"
                parametryU.Text = "Parametry tlumivky"
                parametryD.Text = "Parametry tlumivky"
                podkladyU.Text = " Podklady pro výpočet Pw"
                ' Only the width is replaced; the current height is read back and kept. The
                ' English branch uses 155 here and 95 for the Pcu boxes, against 150 and 80 in
                ' Czech, so each language sets its own widths.
                podkladyU.ClientSize = New Size(150, podkladyU.ClientSize.Height)
                podkladyD.Text = " Podklady pro výpočet Pw"
                podkladyD.ClientSize = New Size(150, podkladyD.ClientSize.Height)
                ' The leading space in this caption counts as a character. The formatting below
                ' picks the last two characters by TextLength - 2, so the caption must end with
                ' the two letters to be lowered.
                vypocet_pcuU.Text = " Výpočet Pcu"
                vypocet_pcuU.ClientSize = New Size(80, vypocet_pcuU.ClientSize.Height)
                vypocet_pcuD.Text = " Výpočet Pcu"
                vypocet_pcuD.ClientSize = New Size(80, vypocet_pcuD.ClientSize.Height)
                ' These captions are formatted later by fixed positions: index 0 keeps the base
                ' style and index 1 onward is lowered as a subscript. For example, "Uvst" shows U
                ' with "vst" lowered. A caption that starts with a different number of main-symbol
                ' characters would need its offsets changed too.
                UvstU.Text = "Uvst"
                UvstminU.Text = "Uvstmin"
                UvstmaxU.Text = "Uvstmax"
                UvystU.Text = "Uvýst"
                IvystU.Text = "Ivýst"
                ' This caption's first character is later drawn in the Symbol font and its third
                ' character onward is lowered. The letter D must stay first and the quantity
                ' letter second.
                DIvystmaxU.Text = "DIvýstmax"
                UztrataTU.Text = "UztrátaT"
                UztrataDU.Text = "UztrátaD"
                DIvystminU.Text = "DIvýstmin"
                ILmaxUvstminU.Text = "ILmax(Uvstmin)"
                ILminUvstminU.Text = "ILmin(Uvstmin)"
                ILmaxUvstmaxU.Text = "ILmax(Uvstmax)"
                ILminUvstmaxU.Text = "ILmin(Uvstmax)"
                UvstD.Text = "Uvst"
                UvstminD.Text = "Uvstmin"
                UvstmaxD.Text = "Uvstmax"
                UvystD.Text = "Uvýst"
                IvystD.Text = "Ivýst"
                DIvystmaxD.Text = "DIvýstmax"
                UztrataTD.Text = "UztrátaT"
                UztrataDD.Text = "UztrátaD"
                DIvystminD.Text = "DIvýstmin"
                ILmaxUvstminD.Text = "ILmax(Uvstmin)"
                ILminUvstminD.Text = "ILmin(Uvstmin)"
                ILmaxUvstmaxD.Text = "ILmax(Uvstmax)"
                ILminUvstmaxD.Text = "ILmin(Uvstmax)"
                ' Each tooltip text is given to an up control and its down twin. A tooltip added
                ' for one tab needs the same call for the other, in both language branches.
                ToolTip1.SetToolTip(C3u, "Jmenovité vstupní napětí")
                ToolTip1.SetToolTip(C3d, "Jmenovité vstupní napětí")
                ToolTip1.SetToolTip(C4u, "- jeho dolní mez")
                ToolTip1.SetToolTip(C4d, "- jeho dolní mez")
                ToolTip1.SetToolTip(C5u, "- jeho horní mez")
                ToolTip1.SetToolTip(C5d, "- jeho horní mez")
                ToolTip1.SetToolTip(C6u, "Požadované výstupní napětí")
                ToolTip1.SetToolTip(C6d, "Požadované výstupní napětí")
                ToolTip1.SetToolTip(C7u, "Požadovaný výstupní proud")
                ToolTip1.SetToolTip(C7d, "Požadovaný výstupní proud")
                ToolTip1.SetToolTip(C8u, "Zvlnění proudu tlumivkou")
                ToolTip1.SetToolTip(C8d, "Zvlnění proudu tlumivkou")
                ToolTip1.SetToolTip(C9u, "Odhadovaný úbytek napětí na tranzistoru")
                ToolTip1.SetToolTip(C9d, "Odhadovaný úbytek napětí na tranzistoru")
                ToolTip1.SetToolTip(C10u, "Odhadovaný úbytek napětí na diodě")
                ToolTip1.SetToolTip(C10d, "Odhadovaný úbytek napětí na diodě")
                ToolTip1.SetToolTip(C11u, "Pracovní frekvence")
                ToolTip1.SetToolTip(C11d, "Pracovní frekvence")
                ToolTip1.SetToolTip(C16u, "Doporučená indukčnost")
                ToolTip1.SetToolTip(C16d, "Doporučená indukčnost")
                ToolTip1.SetToolTip(C23u, "Maximální magnetická energie tlumivky")
                ToolTip1.SetToolTip(C23d, "Maximální magnetická energie tlumivky")
                ToolTip1.SetToolTip(C24u, "Efektivní hodnota proudu tlumivkou")
                ToolTip1.SetToolTip(C24d, "Efektivní hodnota proudu tlumivkou")
                ' The H-prefixed controls get their tooltips in the same paired way as the
                ' C-prefixed ones. ToolTip1.SetToolTip replaces any earlier text for a control, so
                ' switching language back and forth does not stack tooltips.
                ToolTip1.SetToolTip(H14u, "Počáteční permeabilita jádra")
                ToolTip1.SetToolTip(H14d, "Počáteční permeabilita jádra")
                ToolTip1.SetToolTip(H15u, "Počet závitů")
                ToolTip1.SetToolTip(H15d, "Počet závitů")
                ToolTip1.SetToolTip(H16u, "Efektivní délka jádra")
                ToolTip1.SetToolTip(H16d, "Efektivní délka jádra")
                ToolTip1.SetToolTip(H17u, "Stejnosměrný odpor vinutí")
                ToolTip1.SetToolTip(H17d, "Stejnosměrný odpor vinutí")
                ToolTip1.SetToolTip(H25u, "Maximální hodnota indukce v jádře")
                ToolTip1.SetToolTip(H25d, "Maximální hodnota indukce v jádře")
                ToolTip1.SetToolTip(H26u, "Zdvih indukce")
                ToolTip1.SetToolTip(H26d, "Zdvih indukce")
            ' This branch mirrors the Czech one control for control, with the same targets in the
            ' same order. A control added to one branch and missed in the other keeps the previous
            ' language's text after a switch.
            Case "en"
                Button1.Text = "Exit"
                about = "By entering the required input and output parameters the program calculates the converter's required duty cycle pulse excitation and switching transistor parameters necessary for the basic choke design- thus it's inductance, current, and also the magnetic energy, which must be able to accumulate." & vbCrLf & vbCrLf & "GARSAZO, spol. s r.o." & vbCrLf & "Hlavní 1/1" & vbCrLf & "100 00 Město" & vbCrLf & "Czech Republic" & vbCrLf & "info@firma.example" & vbCrLf & "www.firma.example"
                ' This is the counterpart of the English.Checked line in the Czech branch. Only
                ' the opposite item is cleared.
                Cesky.Checked = False
                OProgramu.Text = "About"

                vysledek = "Recommended GARSAZO choke series size : "
                Text = "Up / Down converter choke design"
                TabPage1.Text = "Up"
                TabPage2.Text = "Down"
                zadaniU.Text = "Input"
                vysledkyU.Text = "Results"
                zadaniD.Text = "Input"
                vysledkyD.Text = "Results"
                parametryU.Text = "Choke parameters"
                parametryD.Text = "Choke parameters"
                podkladyU.Text = " Data for calculation of Pw"
                ' The wider size gives the longer English caption room; the height is again taken
                ' from the control itself.
                podkladyU.ClientSize = New Size(155, podkladyU.ClientSize.Height)
                podkladyD.Text = " Data for calculation of Pw"
                podkladyD.ClientSize = New Size(155, podkladyD.ClientSize.Height)
                ' " Calculated Pcu" has 15 characters, so TextLength - 2 = 13 later selects "cu"
                ' for lowering, matching " Výpočet Pcu" in Czech.
                vypocet_pcuU.Text = " Calculated Pcu"
                vypocet_pcuU.ClientSize = New Size(95, vypocet_pcuU.ClientSize.Height)
                vypocet_pcuD.Text = " Calculated Pcu"
                vypocet_pcuD.ClientSize = New Size(95, vypocet_pcuD.ClientSize.Height)
                ' The English labels keep the Czech layout of one main letter followed by a
                ' suffix, so the same index-1 subscript rule below fits both languages. For
                ' example, "Uin" shows U with "in" lowered.
                UvstU.Text = "Uin"
                UvstminU.Text = "Uinmin"
                UvstmaxU.Text = "Uinmax"
                UvystU.Text = "Uout"
                IvystU.Text = "Iout"
                DIvystmaxU.Text = "DIoutmax"
                UztrataTU.Text = "UdropT"
                UztrataDU.Text = "UdropD"
                DIvystminU.Text = "DIoutmin"
                ILmaxUvstminU.Text = "ILmax(Uinmin)"
                ILminUvstminU.Text = "ILmin(Uinmin)"
                ILmaxUvstmaxU.Text = "ILmax(Uinmax)"
                ILminUvstmaxU.Text = "ILmin(Uinmax)"
                UvstD.Text = "Uin"
                UvstminD.Text = "Uinmin"
                UvstmaxD.Text = "Uinmax"
                UvystD.Text = "Uout"
                IvystD.Text = "Iout"
                DIvystmaxD.Text = "DIoutmax"
                UztrataTD.Text = "UdropT"
                UztrataDD.Text = "UdropD"
                DIvystminD.Text = "DIoutmin"
                ILmaxUvstminD.Text = "ILmax(Uinmin)"
                ILminUvstminD.Text = "ILmin(Uinmin)"
                ILmaxUvstmaxD.Text = "ILmax(Uinmax)"
                ILminUvstmaxD.Text = "ILmin(Uinmax)"
                ' The English tooltips are set on the same pairs of controls as in the Czech
                ' branch.
                ToolTip1.SetToolTip(C3u, "Rated input voltage")
                ToolTip1.SetToolTip(C3d, "Rated input voltage")
                ToolTip1.SetToolTip(C4u, "- it's low limit")
                ToolTip1.SetToolTip(C4d, "- it's low limit")
                ToolTip1.SetToolTip(C5u, "- it's high limit")
                ToolTip1.SetToolTip(C5d, "- it's high limit")
                ToolTip1.SetToolTip(C6u, "Required output voltage")
                ToolTip1.SetToolTip(C6d, "Required output voltage")
                ToolTip1.SetToolTip(C7u, "Required output current")
                ToolTip1.SetToolTip(C7d, "Required output current")
                ToolTip1.SetToolTip(C8u, "Current ripple")
                ToolTip1.SetToolTip(C8d, "Current ripple")
                ToolTip1.SetToolTip(C9u, "Estimated transistor voltage drop")
                ToolTip1.SetToolTip(C9d, "Estimated transistor voltage drop")
                ToolTip1.SetToolTip(C10u, "Estimated diode voltage drop")
                ToolTip1.SetToolTip(C10d, "Estimated diode voltage drop")
                ToolTip1.SetToolTip(C11u, "Working frequency")
                ToolTip1.SetToolTip(C11d, "Working frequency")
                ToolTip1.SetToolTip(C16u, "Recommended inductance")
                ToolTip1.SetToolTip(C16d, "Recommended inductance")
                ToolTip1.SetToolTip(C23u, "Maximum magnetic storage energy")
                ToolTip1.SetToolTip(C23d, "Maximum magnetic storage energy")
                ToolTip1.SetToolTip(C24u, "Choke RMS current")
                ToolTip1.SetToolTip(C24d, "Choke RMS current")
                ToolTip1.SetToolTip(H14u, "Core permeability")
                ToolTip1.SetToolTip(H14d, "Core permeability")
                ToolTip1.SetToolTip(H15u, "Number of turns")
                ToolTip1.SetToolTip(H15d, "Number of turns")
                ToolTip1.SetToolTip(H16u, "Effective magnetic length of core")
                ToolTip1.SetToolTip(H16d, "Effective magnetic length of core")
                ToolTip1.SetToolTip(H17u, "DC resistance")
                ToolTip1.SetToolTip(H17d, "DC resistance")
                ToolTip1.SetToolTip(H25u, "Peak value of magnetic induction")
                ToolTip1.SetToolTip(H25d, "Peak value of magnetic induction")
                ToolTip1.SetToolTip(H26u, "Induction change")
                ToolTip1.SetToolTip(H26d, "Induction change")
        End Select
        ' Formatting starts here and is shared by both languages. It works on whatever text each
        ' control now holds. SelectionCharOffset = -5 lowers the selected characters by five
        ' pixels, which gives the subscript look. Setting SelectionStart and then SelectionLength
        ' = TextLength selects from that index through the rest of the text.
        UvstU.SelectionStart = 1
        UvstU.SelectionLength = UvstU.TextLength
        ' Only UvstU and UvstD set an explicit regular 12-point font on the suffix. The other
        ' index-1 labels only lower the text and keep the font they already have.
        UvstU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        UvstU.SelectionCharOffset = -5
        UvstminU.SelectionStart = 1
        UvstminU.SelectionLength = UvstminU.TextLength
        UvstminU.SelectionCharOffset = -5
        UvstmaxU.SelectionStart = 1
        UvstmaxU.SelectionLength = UvstmaxU.TextLength
        UvstmaxU.SelectionCharOffset = -5
        ' Two passes: first the initial character alone gets bold 12-point, then everything after
        ' it gets regular 12-point and is lowered. "Uout" ends up as a bold U with a lowered
        ' "out".
        UvystU.SelectionStart = 0
        UvystU.SelectionLength = 1
        UvystU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        UvystU.SelectionStart = 1
        UvystU.SelectionLength = UvystU.TextLength
        UvystU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        UvystU.SelectionCharOffset = -5
        ' Same two-pass pattern as UvystU: the output current label gets a bold first letter and a
        ' lowered, regular-weight remainder.
        IvystU.SelectionStart = 0
        IvystU.SelectionLength = 1
        IvystU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        IvystU.SelectionStart = 1
        IvystU.SelectionLength = IvystU.TextLength
        IvystU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        IvystU.SelectionCharOffset = -5
        ' Index 0 goes to the Symbol font, which maps the letter D to its Greek glyph. The
        ' selection then jumps to index 2, so index 1, the I, keeps its existing font and is not
        ' lowered. Only the suffix from index 2 onward gets the regular font and the -5 offset.
        DIvystmaxU.SelectionStart = 0
        DIvystmaxU.SelectionLength = 1
        DIvystmaxU.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DIvystmaxU.SelectionStart = 2
        DIvystmaxU.SelectionLength = DIvystmaxU.TextLength
        DIvystmaxU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        DIvystmaxU.SelectionCharOffset = -5
        UztrataTU.SelectionStart = 1
        UztrataTU.SelectionLength = UztrataTU.TextLength
        UztrataTU.SelectionCharOffset = -5
        UztrataDU.SelectionStart = 1
        UztrataDU.SelectionLength = UztrataDU.TextLength
        UztrataDU.SelectionCharOffset = -5
        ' DmaxU has no caption set in this method, so its stored text is formatted as it stands.
        ' The first character goes to the Symbol font and the rest is lowered.
        DmaxU.SelectionStart = 0
        DmaxU.SelectionLength = 1
        DmaxU.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DmaxU.SelectionStart = 1
        DmaxU.SelectionLength = DmaxU.TextLength
        DmaxU.SelectionCharOffset = -5
        ' ForeColor applies to the whole control, not to the selection. Every result-side label on
        ' this tab gets the same RGB (0, 0, 1) colour here, while input labels such as UvstU keep
        ' theirs.
        DmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        DminU.SelectionStart = 0
        DminU.SelectionLength = 1
        DminU.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DminU.SelectionStart = 1
        DminU.SelectionLength = DminU.TextLength
        DminU.SelectionCharOffset = -5
        DminU.ForeColor = Color.FromArgb(0, 0, 1)
        ' The first letter becomes bold 12-point, and the rest is only lowered, without a font
        ' change.
        LmaxU.SelectionStart = 0
        LmaxU.SelectionLength = 1
        LmaxU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        LmaxU.SelectionStart = 1
        LmaxU.SelectionLength = LmaxU.TextLength
        LmaxU.SelectionCharOffset = -5
        LmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        ' Only the first character is touched: it becomes bold Symbol. Nothing is lowered, so this
        ' label stays on one baseline.
        mHU.SelectionStart = 0
        mHU.SelectionLength = 1
        mHU.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        mHU.ForeColor = Color.FromArgb(0, 0, 1)
        LminU.SelectionStart = 1
        LminU.SelectionLength = LminU.TextLength
        LminU.SelectionCharOffset = -5
        LminU.ForeColor = Color.FromArgb(0, 0, 1)
        ' Same as mHU but with a regular weight, so the two unit labels differ only in boldness.
        mHUa.SelectionStart = 0
        mHUa.SelectionLength = 1
        mHUa.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        mHUa.ForeColor = Color.FromArgb(0, 0, 1)
        ' Uses the same D-in-Symbol, I-untouched, index-2-lowered pattern as DIvystmaxU, and adds
        ' the result colour.
        DIvystminU.SelectionStart = 0
        DIvystminU.SelectionLength = 1
        DIvystminU.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DIvystminU.SelectionStart = 2
        DIvystminU.SelectionLength = DIvystminU.TextLength
        DIvystminU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        DIvystminU.SelectionCharOffset = -5
        DIvystminU.ForeColor = Color.FromArgb(0, 0, 1)
        ILmaxUvstminU.SelectionStart = 1
        ILmaxUvstminU.SelectionLength = ILmaxUvstminU.TextLength
        ILmaxUvstminU.SelectionCharOffset = -5
        ILmaxUvstminU.ForeColor = Color.FromArgb(0, 0, 1)
        ILminUvstminU.SelectionStart = 1
        ILminUvstminU.SelectionLength = ILminUvstminU.TextLength
        ILminUvstminU.SelectionCharOffset = -5
        ILminUvstminU.ForeColor = Color.FromArgb(0, 0, 1)
        ' The whole text is first made bold, then everything from index 1 is set back to regular
        ' and lowered. As a result only the first character stays bold. The other three inductor
        ' current labels only lower their suffix.
        ILmaxUvstmaxU.SelectionStart = 0
        ILmaxUvstmaxU.SelectionLength = ILmaxUvstmaxU.TextLength
        ILmaxUvstmaxU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        ILmaxUvstmaxU.SelectionStart = 1
        ILmaxUvstmaxU.SelectionLength = ILmaxUvstmaxU.TextLength
        ILmaxUvstmaxU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        ILmaxUvstmaxU.SelectionCharOffset = -5
        ILmaxUvstmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        ILminUvstmaxU.SelectionStart = 1
        ILminUvstmaxU.SelectionLength = ILminUvstmaxU.TextLength
        ILminUvstmaxU.SelectionCharOffset = -5
        ILminUvstmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        ' WLU gets a bold first letter and a lowered remainder, like the other bold result
        ' symbols.
        WLU.SelectionStart = 0
        WLU.SelectionLength = 1
        WLU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        WLU.SelectionStart = 1
        WLU.SelectionLength = WLU.TextLength
        WLU.SelectionCharOffset = -5
        WLU.ForeColor = Color.FromArgb(0, 0, 1)
        ' This is the bold Symbol counterpart of mHU for the energy unit. Only its first character
        ' is changed.
        mJU.SelectionStart = 0
        mJU.SelectionLength = 1
        mJU.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        mJU.ForeColor = Color.FromArgb(0, 0, 1)
        ILefmaxU.SelectionStart = 1
        ILefmaxU.SelectionLength = ILefmaxU.TextLength
        ILefmaxU.SelectionCharOffset = -5
        ILefmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        ' leU and RDCU only get the index-1 subscript. Unlike the neighbouring result labels, they
        ' get no colour.
        leU.SelectionStart = 1
        leU.SelectionLength = leU.TextLength
        leU.SelectionCharOffset = -5
        RDCU.SelectionStart = 1
        RDCU.SelectionLength = RDCU.TextLength
        RDCU.SelectionCharOffset = -5
        ' Only the final character is lowered, since SelectionStart = TextLength - 1. " Data for
        ' calculation of Pw" ends with "w", so only that letter drops, giving P with subscript w.
        ' The caption must keep that letter last.
        podkladyU.SelectionStart = podkladyU.TextLength - 1
        podkladyU.SelectionLength = podkladyU.TextLength
        podkladyU.SelectionCharOffset = -5
        podkladyU.ForeColor = Color.FromArgb(0, 0, 1)
        HminU.SelectionStart = 1
        HminU.SelectionLength = HminU.TextLength
        HminU.SelectionCharOffset = -5
        HminU.ForeColor = Color.FromArgb(0, 0, 1)
        HmaxU.SelectionStart = 1
        HmaxU.SelectionLength = HmaxU.TextLength
        HmaxU.SelectionCharOffset = -5
        HmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        BminU.SelectionStart = 1
        BminU.SelectionLength = BminU.TextLength
        BminU.SelectionCharOffset = -5
        BminU.ForeColor = Color.FromArgb(0, 0, 1)
        ' BmaxU gets a bold first letter and a lowered rest, while BminU just above keeps its
        ' first letter as it was.
        BmaxU.SelectionStart = 0
        BmaxU.SelectionLength = 1
        BmaxU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        BmaxU.SelectionStart = 1
        BmaxU.SelectionLength = BmaxU.TextLength
        BmaxU.SelectionCharOffset = -5
        BmaxU.ForeColor = Color.FromArgb(0, 0, 1)
        ' Only the first character changes, to bold Symbol; the second character of the label is
        ' left unformatted and not lowered.
        DBU.SelectionStart = 0
        DBU.SelectionLength = 1
        DBU.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        DBU.ForeColor = Color.FromArgb(0, 0, 1)
        ' The last two characters are lowered. For " Výpočet Pcu" (12 characters) the start is 10,
        ' so "cu" is lowered under P.
        vypocet_pcuU.SelectionStart = vypocet_pcuU.TextLength - 2
        vypocet_pcuU.SelectionLength = vypocet_pcuU.TextLength
        vypocet_pcuU.SelectionCharOffset = -5
        vypocet_pcuU.ForeColor = Color.FromArgb(0, 0, 1)
        ' Same bold-first, lowered-rest pattern as WLU.
        PCUU.SelectionStart = 0
        PCUU.SelectionLength = 1
        PCUU.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        PCUU.SelectionStart = 1
        PCUU.SelectionLength = PCUU.TextLength
        PCUU.SelectionCharOffset = -5
        PCUU.ForeColor = Color.FromArgb(0, 0, 1)
        ' The down tab repeats the up-tab sequence control for control with the D-suffixed twins.
        ' A formatting change made on one tab must be copied to the other to keep them looking
        ' alike.
        UvstD.SelectionStart = 1
        UvstD.SelectionLength = UvstD.TextLength
        UvstD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        UvstD.SelectionCharOffset = -5
        UvstminD.SelectionStart = 1
        UvstminD.SelectionLength = UvstminD.TextLength
        UvstminD.SelectionCharOffset = -5
        UvstmaxD.SelectionStart = 1
        UvstmaxD.SelectionLength = UvstmaxD.TextLength
        UvstmaxD.SelectionCharOffset = -5
        UvystD.SelectionStart = 0
        UvystD.SelectionLength = 1
        UvystD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        UvystD.SelectionStart = 1
        UvystD.SelectionLength = UvystD.TextLength
        UvystD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        UvystD.SelectionCharOffset = -5
        IvystD.SelectionStart = 0
        IvystD.SelectionLength = 1
        IvystD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        IvystD.SelectionStart = 1
        IvystD.SelectionLength = IvystD.TextLength
        IvystD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        IvystD.SelectionCharOffset = -5
        DIvystmaxD.SelectionStart = 0
        DIvystmaxD.SelectionLength = 1
        DIvystmaxD.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DIvystmaxD.SelectionStart = 2
        DIvystmaxD.SelectionLength = DIvystmaxD.TextLength
        DIvystmaxD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        DIvystmaxD.SelectionCharOffset = -5
        UztrataTD.SelectionStart = 1
        UztrataTD.SelectionLength = UztrataTD.TextLength
        UztrataTD.SelectionCharOffset = -5
        UztrataDD.SelectionStart = 1
        UztrataDD.SelectionLength = UztrataDD.TextLength
        UztrataDD.SelectionCharOffset = -5
        ' DmaxD, like DmaxU, has no caption in this method; its existing text gets the Symbol
        ' first character and the lowered rest.
        DmaxD.SelectionStart = 0
        DmaxD.SelectionLength = 1
        DmaxD.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DmaxD.SelectionStart = 1
        DmaxD.SelectionLength = DmaxD.TextLength
        DmaxD.SelectionCharOffset = -5
        DmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        DminD.SelectionStart = 0
        DminD.SelectionLength = 1
        DminD.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DminD.SelectionStart = 1
        DminD.SelectionLength = DminD.TextLength
        DminD.SelectionCharOffset = -5
        DminD.ForeColor = Color.FromArgb(0, 0, 1)
        LmaxD.SelectionStart = 0
        LmaxD.SelectionLength = 1
        LmaxD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        LmaxD.SelectionStart = 1
        LmaxD.SelectionLength = LmaxD.TextLength
        LmaxD.SelectionCharOffset = -5
        LmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        ' This is the bold Symbol first character for the down-tab inductance unit, with nothing
        ' lowered.
        mHD.SelectionStart = 0
        mHD.SelectionLength = 1
        mHD.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        mHD.ForeColor = Color.FromArgb(0, 0, 1)
        LminD.SelectionStart = 1
        LminD.SelectionLength = LminD.TextLength
        LminD.SelectionCharOffset = -5
        LminD.ForeColor = Color.FromArgb(0, 0, 1)
        mHDa.SelectionStart = 0
        mHDa.SelectionLength = 1
        mHDa.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        mHDa.ForeColor = Color.FromArgb(0, 0, 1)
        DIvystminD.SelectionStart = 0
        DIvystminD.SelectionLength = 1
        DIvystminD.SelectionFont = New Font("Symbol", 12, FontStyle.Regular)
        DIvystminD.SelectionStart = 2
        DIvystminD.SelectionLength = DIvystminD.TextLength
        DIvystminD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        DIvystminD.SelectionCharOffset = -5
        DIvystminD.ForeColor = Color.FromArgb(0, 0, 1)
        ILmaxUvstminD.SelectionStart = 1
        ILmaxUvstminD.SelectionLength = ILmaxUvstminD.TextLength
        ILmaxUvstminD.SelectionCharOffset = -5
        ILmaxUvstminD.ForeColor = Color.FromArgb(0, 0, 1)
        ILminUvstminD.SelectionStart = 1
        ILminUvstminD.SelectionLength = ILminUvstminD.TextLength
        ILminUvstminD.SelectionCharOffset = -5
        ILminUvstminD.ForeColor = Color.FromArgb(0, 0, 1)
        ILmaxUvstmaxD.SelectionStart = 0
        ILmaxUvstmaxD.SelectionLength = ILmaxUvstmaxD.TextLength
        ILmaxUvstmaxD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        ILmaxUvstmaxD.SelectionStart = 1
        ILmaxUvstmaxD.SelectionCharOffset = -5
        ILmaxUvstmaxD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        ILmaxUvstmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        ILminUvstmaxD.SelectionStart = 1
        ILminUvstmaxD.SelectionLength = ILminUvstmaxD.TextLength
        ILminUvstmaxD.SelectionCharOffset = -5
        ILminUvstmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        WLD.SelectionStart = 0
        WLD.SelectionLength = 1
        WLD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        WLD.SelectionStart = 1
        WLD.SelectionLength = WLD.TextLength
        WLD.SelectionCharOffset = -5
        WLD.ForeColor = Color.FromArgb(0, 0, 1)
        mJD.SelectionStart = 0
        mJD.SelectionLength = 1
        mJD.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        mJD.ForeColor = Color.FromArgb(0, 0, 1)
        ILefmaxD.SelectionStart = 1
        ILefmaxD.SelectionLength = ILefmaxD.TextLength
        ILefmaxD.SelectionCharOffset = -5
        ILefmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        leD.SelectionStart = 1
        leD.SelectionLength = leD.TextLength
        leD.SelectionCharOffset = -5
        RDCD.SelectionStart = 1
        RDCD.SelectionLength = RDCD.TextLength
        RDCD.SelectionCharOffset = -5
        ' Same last-character subscript as podkladyU; it depends on the down caption also ending
        ' in "w".
        podkladyD.SelectionStart = podkladyD.TextLength - 1
        podkladyD.SelectionLength = podkladyD.TextLength
        podkladyD.SelectionCharOffset = -5
        podkladyD.ForeColor = Color.FromArgb(0, 0, 1)
        HminD.SelectionStart = 1
        HminD.SelectionLength = HminD.TextLength
        HminD.SelectionCharOffset = -5
        HminD.ForeColor = Color.FromArgb(0, 0, 1)
        HmaxD.SelectionStart = 1
        HmaxD.SelectionLength = HmaxD.TextLength
        HmaxD.SelectionCharOffset = -5
        HmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        BminD.SelectionStart = 1
        BminD.SelectionLength = BminD.TextLength
        BminD.SelectionCharOffset = -5
        BminD.ForeColor = Color.FromArgb(0, 0, 1)
        BmaxD.SelectionStart = 0
        BmaxD.SelectionLength = 1
        BmaxD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        BmaxD.SelectionStart = 1
        BmaxD.SelectionLength = BmaxD.TextLength
        BmaxD.SelectionCharOffset = -5
        BmaxD.ForeColor = Color.FromArgb(0, 0, 1)
        ' Only the first character becomes bold Symbol, as with DBU.
        DBD.SelectionStart = 0
        DBD.SelectionLength = 1
        DBD.SelectionFont = New Font("Symbol", 12, FontStyle.Bold)
        DBD.ForeColor = Color.FromArgb(0, 0, 1)
        ' Same TextLength - 2 rule as vypocet_pcuU, so "cu" is lowered on this tab too.
        vypocet_pcuD.SelectionStart = vypocet_pcuD.TextLength - 2
        vypocet_pcuD.SelectionLength = vypocet_pcuD.TextLength
        vypocet_pcuD.SelectionCharOffset = -5
        vypocet_pcuD.ForeColor = Color.FromArgb(0, 0, 1)
        PCUD.SelectionStart = 0
        PCUD.SelectionLength = 1
        PCUD.SelectionFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        PCUD.SelectionStart = 1
        PCUD.SelectionLength = PCUD.TextLength
        PCUD.SelectionCharOffset = -5
        PCUD.ForeColor = Color.FromArgb(0, 0, 1)
        ' The calculations run last, after every caption and format is in place. This happens on
        ' every call, even when the language code matched no case. They can read the fields just
        ' set, such as vysledek.
        vypocetUP()
        vypocetDOWN()
    End Sub


End Class

''' <summary>
''' Reads two sets of two-port Y-parameters (real and imaginary parts at a low and a high
''' frequency), two frequencies in GHz and spiral geometry in micrometres, then opens a new Excel
''' workbook and writes both the raw values and cell formulas that derive capacitances and
''' resistances from them. The computation happens inside Excel: rows 30–39 hold inputs and
''' intermediate complex arithmetic, and rows 2–8 hold labelled results that reference those rows.
''' Button1 only navigates back to Form1, and the Label click handlers are empty.
''' </summary>
Public Class Form5

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the default instance of Form1 first and then closes this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' These declarations have no type, so each variable is an Object; the Excel calls below
        ' are late-bound through these Objects.
        Dim objexcel, form, d, d_in
        Dim d_out_txt, d_out_um, d_out
        Dim per_ox_txt, per_ox
        Dim f_centro_txt, f_centroGHZ, f_centro
        Dim frequenza_risonanza_txt, frequenza_risonanza_baseGHZ, frequenza_risonanza_base
        Dim lung, n_txt, n
        Dim objworkbook, objworksheet
        Dim rsheet_txt, rsheet
        Dim s_txt, s_um, s
        Dim w_txt, w_um, w

        'low frequency
        Dim y11_re_bf_txt, y11_im_bf_txt, y12_re_bf_txt, y12_im_bf_txt
        Dim y21_re_bf_txt, y21_im_bf_txt, y22_re_bf_txt, y22_im_bf_txt
        Dim y11_re_bf, y11_im_bf, y12_re_bf, y12_im_bf
        Dim y21_re_bf, y21_im_bf, y22_re_bf, y22_im_bf

        'high frequency
        Dim y11_re_af_txt, y11_im_af_txt, y12_re_af_txt, y12_im_af_txt
        Dim y21_re_af_txt, y21_im_af_txt, y22_re_af_txt, y22_im_af_txt
        Dim y11_re_af, y11_im_af, y12_re_af, y12_im_af
        Dim y21_re_af, y21_im_af, y22_re_af, y22_im_af

        'low frequency
        y11_re_bf_txt = TextBox1.Text
        y11_im_bf_txt = TextBox2.Text
        y12_re_bf_txt = TextBox3.Text
        y12_im_bf_txt = TextBox4.Text
        y21_re_bf_txt = TextBox5.Text
        y21_im_bf_txt = TextBox6.Text
        y22_re_bf_txt = TextBox7.Text
        y22_im_bf_txt = TextBox8.Text

        ' CDbl throws on empty or non-numeric text, and it uses the current culture's decimal
        ' separator. A bad field aborts the handler before Excel is started.
        y11_re_bf = CDbl(y11_re_bf_txt)
        y11_im_bf = CDbl(y11_im_bf_txt)
        y12_re_bf = CDbl(y12_re_bf_txt)
        y12_im_bf = CDbl(y12_im_bf_txt)
        y21_re_bf = CDbl(y21_re_bf_txt)
        y21_im_bf = CDbl(y21_im_bf_txt)
        y22_re_bf = CDbl(y22_re_bf_txt)
        y22_im_bf = CDbl(y22_im_bf_txt)

        'high frequency
        y11_re_af_txt = TextBox9.Text
        y11_im_af_txt = TextBox10.Text
        y12_re_af_txt = TextBox11.Text
        y12_im_af_txt = TextBox12.Text
        y21_re_af_txt = TextBox13.Text
        y21_im_af_txt = TextBox14.Text
        y22_re_af_txt = TextBox15.Text
        y22_im_af_txt = TextBox16.Text

        y11_re_af = CDbl(y11_re_af_txt)
        y11_im_af = CDbl(y11_im_af_txt)
        y12_re_af = CDbl(y12_re_af_txt)
        y12_im_af = CDbl(y12_im_af_txt)
        y21_re_af = CDbl(y21_re_af_txt)
        y21_im_af = CDbl(y21_im_af_txt)
        y22_re_af = CDbl(y22_re_af_txt)
        y22_im_af = CDbl(y22_im_af_txt)

        'f0
        frequenza_risonanza_txt = TextBox18.Text
        frequenza_risonanza_baseGHZ = CDbl(frequenza_risonanza_txt)
        ' Converts GHz to Hz. For example, 2.4 becomes 2.4e9, which is the value later written to
        ' A39.
        frequenza_risonanza_base = frequenza_risonanza_baseGHZ * 1000000000

        f_centro_txt = TextBox24.Text
        f_centroGHZ = CDbl(f_centro_txt)
        f_centro = f_centroGHZ * 1000000000

        s_txt = TextBox21.Text
        w_txt = TextBox22.Text
        n_txt = TextBox20.Text
        d_out_txt = TextBox19.Text

        s_um = CDbl(s_txt)
        w_um = CDbl(w_txt)
        n = CDbl(n_txt)
        d_out_um = CDbl(d_out_txt)

        ' Converts micrometres to metres. The values in the text boxes are expected in µm.
        w = w_um * 0.000001
        s = s_um * 0.000001
        d_out = d_out_um * 0.000001

        ' Computes the inner diameter from the outer one. With d_out = 300 µm, n = 3, w = 10 µm
        ' and s = 5 µm: d_in = 300 − 60 − 20 = 220 µm, and the mean diameter d = 260 µm.
        d_in = d_out - 2 * n * w - 2 * (n - 1) * s
        d = 0.5 * (d_out + d_in)
        form = ComboBox1.Text
        ' Only the exact texts "Octagonal" and "Square" assign lung. Any other selection leaves it
        ' unset.
        If form = "Octagonal" Then lung = 8 * d * n * Math.Tan(0.3927)
        If form = "Square" Then lung = 4 * d * n * Math.Tan(0.7854)

        rsheet_txt = TextBox23.Text
        rsheet = CDbl(rsheet_txt)

        per_ox_txt = TextBox17.Text
        per_ox = CDbl(per_ox_txt)

        ' Starts Excel through COM. This throws if Excel cannot be created. The window is made
        ' visible so the user sees the generated sheet.
        objexcel = CreateObject("Excel.Application")
        objexcel.Visible = True
        objworkbook = objexcel.workbooks.add
        objworksheet = objworkbook.Activesheet
        objworksheet.cells(1, 4) = "MIDAS - Equivalent Circuit Extractor"
        'low frequency
        objworksheet.cells(30, 1) = y11_re_bf
        objworksheet.cells(30, 2) = y11_im_bf
        objworksheet.cells(30, 3) = y12_re_bf
        objworksheet.cells(30, 4) = y12_im_bf
        objworksheet.cells(30, 5) = y21_re_bf
        objworksheet.cells(30, 6) = y21_im_bf
        objworksheet.cells(30, 7) = y22_re_bf
        objworksheet.cells(30, 8) = y22_im_bf
        'high frequency
        objworksheet.cells(31, 1) = y11_re_af
        objworksheet.cells(31, 2) = y11_im_af
        objworksheet.cells(31, 3) = y12_re_af
        objworksheet.cells(31, 4) = y12_im_af
        objworksheet.cells(31, 5) = y21_re_af
        objworksheet.cells(31, 6) = y21_im_af
        objworksheet.cells(31, 7) = y22_re_af
        objworksheet.cells(31, 8) = y22_im_af
        'Conversions
        'low frequency
        objworksheet.cells(32, 1) = "=complesso(A30;B30)"
        objworksheet.cells(32, 2) = "=comp.div(1;A32)"
        objworksheet.cells(32, 3) = "=complesso(C30;D30)"
        objworksheet.cells(32, 4) = "=comp.div(1;C32)"
        objworksheet.cells(32, 5) = "=complesso(E30;F30)"
        objworksheet.cells(32, 7) = "=complesso(G30;H30)"

        ' Row 33 forms Y11+Y12 in A33 and Y21+Y22 in C33, with their reciprocals in B33 and D33.
        objworksheet.cells(33, 1) = "=comp.somma(A32;C32)"
        objworksheet.cells(33, 2) = "=comp.div(1;A33)"
        objworksheet.cells(33, 3) = "=comp.somma(E32;G32)"
        objworksheet.cells(33, 4) = "=comp.div(1;C33)"

        ' Row 34 uses a fixed 2π·1e9 instead of a cell reference. A34 = −Im(1/Y12)/(2π·1e9). C34
        ' and D34 apply −1/(2π·1e9·Im(z)) to the reciprocal sums in B33 and D33.
        objworksheet.cells(34, 1) = "=-((1/(2*PI.GRECO()*1000000000)))*(COMP.IMMAGINARIO(D32))"
        objworksheet.cells(34, 2) = "=-(COMP.PARTE.REALE(D32))"
        objworksheet.cells(34, 3) = "=-((1/(2*PI.GRECO()*1000000000))*(1/(COMP.IMMAGINARIO(B33))))"
        objworksheet.cells(34, 4) = "=-((1/(2*PI.GRECO()*1000000000))*(1/(COMP.IMMAGINARIO(D33))))"

        'high frequency
        objworksheet.cells(36, 1) = "=complesso(A31;B31)"
        objworksheet.cells(36, 3) = "=complesso(C31;D31)"
        objworksheet.cells(36, 5) = "=complesso(E31;F31)"
        objworksheet.cells(36, 7) = "=complesso(G31;H31)"

        objworksheet.cells(37, 1) = "=comp.somma(A36;C36)"
        objworksheet.cells(37, 3) = "=comp.somma(E36;G36)"

        ' H38 must hold the centre frequency in Hz, because A38 and B38 divide Im of the row-37
        ' sums by 2π·H38. C38 and D38 take 1/Re of those same sums.
        objworksheet.cells(38, 8) = f_centro
        objworksheet.cells(38, 1) = "=(COMP.IMMAGINARIO(A37))/(2*PI.GRECO()*H38)"
        objworksheet.cells(38, 2) = "=(COMP.IMMAGINARIO(C37))/(2*PI.GRECO()*H38)"
        objworksheet.cells(38, 3) = "=1/(COMP.PARTE.REALE(A37))"
        objworksheet.cells(38, 4) = "=1/(COMP.PARTE.REALE(C37))"
        'self-resonant frequency
        objworksheet.cells(39, 1) = frequenza_risonanza_base

        ' The result block puts labels in columns A, D and G and values in B, E and H. B2 =
        ' 1/((2π·A39)²·A34). Each "12" entry combines the 11 and 22 values on its row: Cox12 and
        ' Csub12 are their sum, and Rsub12 is their average. Excel resolves references to cells
        ' written later once recalculation runs.
        objworksheet.cells(2, 1) = "Cs"
        objworksheet.cells(2, 2) = "=(1/(((2*PI.GRECO()*A39)^2)*A34))"
        objworksheet.cells(4, 1) = "Cox11"
        objworksheet.cells(4, 2) = "=C34/2"
        objworksheet.cells(4, 4) = "Cox12"
        objworksheet.cells(4, 5) = "=B4+H4"
        objworksheet.cells(4, 7) = "Cox22"
        objworksheet.cells(4, 8) = "=D34/2"
        objworksheet.cells(6, 1) = "Csub11"
        objworksheet.cells(6, 2) = "=A38/2"
        objworksheet.cells(6, 4) = "Csub12"
        objworksheet.cells(6, 5) = "=B6+H6"
        objworksheet.cells(6, 7) = "Csub22"
        objworksheet.cells(6, 8) = "=B38/2"
        objworksheet.cells(8, 1) = "Rsub11"
        objworksheet.cells(8, 2) = "=2*C38"
        objworksheet.cells(8, 4) = "Rsub12"
        objworksheet.cells(8, 5) = "=(B8+H8)/2"
        objworksheet.cells(8, 7) = "Rsub22"
        objworksheet.cells(8, 8) = "=2*D38"
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub
End Class

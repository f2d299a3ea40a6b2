''' <summary>
''' Turns an operating frequency typed in MHz into antenna design figures and shows them as text in
''' the form's output boxes. A single click handler does all the work in one pass. It derives the
''' wavelength, then seven line lengths, each with a matching inductance. For eight of those
''' inductances it works out coil turns for the diameter and length typed in, and for seven it gives
''' the kHz frequency at which the inductance has 50 ohms reactance. Results live only in local
''' variables, so each click recomputes everything from the current input boxes, and every other
''' handler is empty.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs top to bottom: the length section must run before the coil section, because the coil
    ''' rows read the inductances stored by the length rows.
    ''' </summary>
    Private Sub FreqInput_Click(sender As Object, e As EventArgs) Handles FreqInput.Click

        ' 2 stack beam antenna design calculator
        ' calculate w.l corresponding to input frequency and calculate quarter wavelength

        'get input frequency in MHz from input edit box

        Dim freq As Double
        Dim wl As Double
        Dim wl_ind As Double
        Dim wl_shown As Double
        Dim qwl_ind As Double

        Dim angle As Double
        Dim qwl_length As Double

        ' cap_d1, cap_d2 and ind_d1 to ind_d6 carry the eight inductances from the length section
        ' into the coil section.
        Dim cap_d1 As Double
        Dim cap_d2 As Double
        Dim cap_r As Double
        Dim ind_d1 As Double
        Dim ind_d2 As Double
        Dim ind_d3 As Double
        Dim ind_d4 As Double
        Dim ind_d5 As Double
        Dim ind_d6 As Double

        ' Val reads the leading number and gives 0 for empty or non-numeric text; with freq = 0,
        ' Double division yields infinity, so the results come out as infinity, NaN or 0 instead
        ' of raising an error.
        freq = Val(TextBox1.Text)

        ' Wavelength in metres is 300 divided by MHz, truncated (not rounded) to two decimals: 14
        ' MHz gives 21.428... and wl = 21.42.
        wl = Int(300 / freq * 100) / 100
        ' Multiplying by 0.3 gives the uH figure shown; Int of value times 10000, divided by
        ' 10000, truncates to four decimals, the pattern used throughout. At 10 MHz this is 30 *
        ' 0.3 = 9.
        wl_ind = Int((wl * 0.3 * 10000)) / 10000
        ' wl_shown comes straight from freq, not from wl, so 14 MHz displays 21.4285 while every
        ' length below scales from 21.42.
        wl_shown = Int(300 / freq * 10000) / 10000
        cap_d1 = wl_ind

        TextBox2.Text = wl_shown & " metres @ " & freq & " MHz @ ind = " & wl_ind & " uH @ full wave length"

        ' The angle is in degrees. atan(4) gives 75.963 once truncated to three decimals.
        angle = Math.Atan(4) * (180 / Math.PI)
        ' Each row repeats the same steps. The angle is for display only and never feeds the
        ' length; the length is a fixed fraction of wl, and the inductance is 0.3 times that
        ' length. At 10 MHz this row gives 10.6194 m and 3.1858 uH.
        qwl_length = Int(((0.35398230088495575) * wl * 10000)) / 10000
        qwl_ind = Int((((0.35398230088495575) * wl * 0.3) * 10000)) / 10000
        ' angle, qwl_length and qwl_ind are overwritten by every row, so each row's inductance
        ' must be copied out here before the next row runs.
        cap_d2 = qwl_ind

        ' The angle is truncated to three decimals only when shown; "50 ohms" is fixed text, not a
        ' computed value.
        TextBox3.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m  @ ind = " & qwl_ind & " uH"

        angle = Math.Atan(2) * (180 / Math.PI)
        qwl_length = Int(((0.17699115044247787) * wl * 10000)) / 10000
        qwl_ind = Int((((0.17699115044247787) * wl * 0.3) * 10000)) / 10000
        ind_d1 = qwl_ind

        TextBox4.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        ' The remaining rows use smaller arctangent arguments and smaller fractions of wl, so
        ' angles and lengths shrink row by row; atan(2) above shows as 63.434 degrees.
        angle = Math.Atan(1.8824) * (180 / Math.PI)
        qwl_length = Int(((0.16654867256637168) * wl * 10000)) / 10000
        qwl_ind = Int((((0.16654867256637168) * wl * 0.3) * 10000)) / 10000
        ind_d2 = qwl_ind

        TextBox5.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        angle = Math.Atan(1.8286000000000002) * (180 / Math.PI)
        qwl_length = Int(((0.1617699115044248) * wl * 10000)) / 10000
        qwl_ind = Int((((0.1617699115044248) * wl * 0.3) * 10000)) / 10000
        ind_d3 = qwl_ind

        TextBox6.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        angle = Math.Atan(1.8028) * (180 / Math.PI)
        qwl_length = Int(((0.15946902654867257) * wl * 10000)) / 10000
        qwl_ind = Int((((0.15946902654867257) * wl * 0.3) * 10000)) / 10000
        ind_d4 = qwl_ind

        TextBox7.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        angle = Math.Atan(1.7902) * (180 / Math.PI)
        qwl_length = Int(((0.1584070796460177) * wl * 10000)) / 10000
        qwl_ind = Int((((0.1584070796460177) * wl * 0.3) * 10000)) / 10000
        ind_d5 = qwl_ind

        TextBox8.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        angle = Math.Atan(1.784) * (180 / Math.PI)
        qwl_length = Int(((0.15787610619469028) * wl * 10000)) / 10000
        qwl_ind = Int((((0.15787610619469028) * wl * 0.3) * 10000)) / 10000
        ind_d6 = qwl_ind

        TextBox9.Text = "50 ohms @ " & Int(((angle) * 1000)) / 1000 & " degrees @ length " & qwl_length & " m @ ind = " & qwl_ind & " uH"

        '================================================================================= calc coil length and numbers of turns for given dia in mm

        Dim coil_l As Double
        Dim coil_d As Double
        Dim coil_nl As Double
        Dim coil_dd As Double
        Dim coil_turns As Double
        Dim coil_ar As Double

        ' Length and diameter are read once and shared by all eight coil rows; a blank diameter
        ' reads as 0 and makes coil_turns infinite or NaN.
        coil_l = Val(LengthMm.Text)
        coil_d = Val(DiaMm.Text)

        'calc turns
        'cap code section
        cap_r = cap_d1

        ' 0.006 is subtracted from the inductance first; any inductance below 0.006 makes the
        ' square-root argument negative and the turns NaN.
        coil_nl = cap_r - 0.006

        ' Turns are coil_dd divided by the diameter, so they grow with the square root of
        ' inductance and fall as the diameter grows. Example: L = 9, d = 20 and l = 50 give sqrt(5
        ' * 8.994 * 118), about 72.85, so coil_dd is about 728.45 and turns about 36.42.
        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)

        ' coil_ar is the part after the whole turns, taken from turns truncated to two decimals.
        ' For 36.42 this is 0.42, shown as 36 turns and an arc of 0.42 * 360 = 151.2 degrees.
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        '10th mm convert to cal mm for coil number and 1/100 of mm to 1/1000 for degrees
        TextBox10.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        ' cap_r still holds cap_d2 after this row, so the resonance figure below is for cap_d2;
        ' cap_d1 gets no resonance figure.
        cap_r = cap_d2

        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)

        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox11.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        'lumped load coil code for inductornce in uH to .xxx resonace frwqueny in MHz = > KHz
        Dim cap_fi As Double
        Dim cap_ind As Double

        cap_ind = cap_r
        ' 50 / (2 * pi * L) is the frequency at which reactance 2 * pi * f * L equals 50; it is in
        ' MHz when L is in uH, and times 1000 truncated gives whole kHz. For 3.1858 uH, 50 /
        ' 20.017 is about 2.4979 MHz, shown as 2497.
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox19.Text = cap_fi

        'ind code section
        cap_r = ind_d1

        ' Each of the six ind rows repeats the coil and resonance steps for ind_d1 to ind_d6, in
        ' turn writing turns to TextBox12 to 17 and kHz to TextBox20 to 25.
        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox12.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        ' cap_ind copies cap_r, so each resonance figure matches the coil row just computed.
        cap_ind = cap_r
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox20.Text = cap_fi

        cap_r = ind_d2

        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox13.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        cap_ind = cap_r
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox21.Text = cap_fi

        cap_r = ind_d3

        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox14.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        cap_ind = cap_r
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox22.Text = cap_fi

        cap_r = ind_d4

        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox15.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        cap_ind = cap_r
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox23.Text = cap_fi

        cap_r = ind_d5

        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox16.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        cap_ind = cap_r
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox24.Text = cap_fi

        cap_r = ind_d6

        ' The last row uses ind_d6, the smallest inductance, so it needs the fewest turns for the
        ' same coil size.
        coil_nl = cap_r - 0.006

        coil_dd = (10 * Math.Sqrt(5 * coil_nl * ((0.9 * coil_d) + (2 * coil_l))))
        coil_turns = ((coil_dd) / coil_d)
        coil_ar = ((Int(coil_turns * 100) / 100)) - (Int(coil_turns * 1) / 1)

        TextBox17.Text = (Int(coil_turns * 1) / 1) & " turns @ arc of " & Int(coil_ar * 360 * 10) / 10 & " degrees"

        cap_ind = cap_r
        ' The result varies as 1/L, so the smaller inductances of the later rows give higher kHz
        ' figures.
        cap_fi = Int((50 / (2 * Math.PI * cap_ind)) * (1000))

        TextBox25.Text = cap_fi

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Editing the frequency does not recompute anything; the outputs refresh only when FreqInput
    ''' is clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Nothing is prepared at load, so the output boxes stay unchanged until the first click.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged

    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged

    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged

    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged

    End Sub

    ''' <summary>
    ''' Changes to the coil diameter or length likewise wait for the next FreqInput click.
    ''' </summary>
    Private Sub DiaMm_TextChanged(sender As Object, e As EventArgs) Handles DiaMm.TextChanged

    End Sub

    Private Sub LengthMm_TextChanged(sender As Object, e As EventArgs) Handles LengthMm.TextChanged

    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click

    End Sub
End Class

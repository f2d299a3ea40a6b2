' Turns one frequency typed into freq1 into a page of wire-antenna figures and writes them into
' the form's labels. calbtn_Click reads the frequency and derives a floored full wavelength and
' four fractions of it. From those lengths it computes inductance, reactance, a dB figure, and the
' capacitance and inductance matching an impedance, then fixed-ratio dipole rows and the reflector
' and five director rows. Every figure is floored with Int to a fixed number of decimals before it
' reaches a label, and later steps reuse the floored lengths and XL values. Clearbtn_Click empties
' the input and puts dash placeholders into each label the calculation fills.
Partial Public Class Form2
    Inherits Form


    ''' <summary>
    ''' Everything is recomputed from freq1 on each click, and nothing but the label texts survives
    ''' between clicks. The blocks must run in this order because the dipole and Yagi rows scale
    ''' wave3 and the ERP and impedance rows reuse the XL values computed above them.
    ''' </summary>
    Private Sub calbtn_Click(sender As Object, e As EventArgs) Handles calbtn.Click
        ' Val reads the leading number of the text with a period as decimal point, so "144.2"
        ' gives 144.2. The value is taken as MHz and multiplied by 1000000 wherever hertz are
        ' needed. 300 divided by it gives the wavelength in metres, 3 at 100 MHz. Later formulas
        ' call Val on freq1 again rather than storing it.
        Dim fullwave As Double = 300 / Val(freq1.Text)

        ' Int(x * 1000) / 1000 floors to three decimals instead of rounding: at 7 MHz, 10.71428
        ' becomes 10.714. Every later length row scales these floored values, not fullwave.
        Dim wave1 As Double = Int(fullwave * 0.25 * 1000) / 1000
        Dim wave2 As Double = Int(fullwave * 0.5 * 1000) / 1000
        Dim wave3 As Double = Int(fullwave * 1 * 1000) / 1000
        ' wave4 keeps four decimals: at 100 MHz, 3 × 0.105263… = 0.315789 floors to 0.3157.
        Dim wave4 As Double = Int(fullwave * 0.105263157894736842105 * 10000) / 10000

        ' The Double becomes text implicitly, so the label shows it in the current culture's
        ' number format.
        Sum1.Text = wave1
        Sum2.Text = wave2
        Sum3.Text = wave3
        Sum4.Text = wave4

        ' Length times 0.000000252 is the wire's inductance in henries. At 100 MHz, 0.75 gives
        ' 1.89e-7, shown as 0.189 after the micro scaling.
        Dim wave1inductance As Double = wave1 * 0.000000252
        Dim wave2inductance As Double = wave2 * 0.000000252
        Dim wave3inductance As Double = wave3 * 0.000000252
        Dim wave4inductance As Double = wave4 * 0.000000252

        Dim wave1micro As Double = wave1inductance * 1000000
        Dim wave2micro As Double = wave2inductance * 1000000
        Dim wave3micro As Double = wave3inductance * 1000000
        Dim wave4micro As Double = wave4inductance * 1000000

        ' The first three keep three decimals of microhenries and wave4 keeps four. At 100 MHz
        ' wave3 gives 0.756, and wave4 gives 0.0795 because 0.3157 × 0.252 = 0.0795564.
        Dim wave1microresult As Double = Int(wave1micro * 1000) / 1000
        Dim wave2microresult As Double = Int(wave2micro * 1000) / 1000
        Dim wave3microresult As Double = Int(wave3micro * 1000) / 1000
        Dim wave4microresult As Double = Int(wave4micro * 10000) / 10000
        WireInd1.Text = wave1microresult
        WireInd2.Text = wave2microresult
        WireInd3.Text = wave3microresult
        WireInd4.Text = wave4microresult

        ' Reactance is 6.28 × L × f in hertz, floored to whole ohms, using the unfloored
        ' inductance. Each length is about proportional to 1/f and f is multiplied back in, so XL1
        ' lands near 118 at any frequency (6.28 × 75 × 0.252 = 118.69). Only the flooring of wave1
        ' moves it.
        Dim xl1formula As Double = Int(6.28 * wave1inductance * Val(freq1.Text) * 1000000 * 1)
        Dim xl2formula As Double = Int(6.28 * wave2inductance * Val(freq1.Text) * 1000000 * 1)
        Dim xl3formula As Double = Int(6.28 * wave3inductance * Val(freq1.Text) * 1000000 * 1)
        ' XL4 keeps one decimal: at 100 MHz, 6.28 × 7.95564 = 49.96, floored to 49.9.
        Dim xl4formula As Double = Int(6.28 * wave4inductance * Val(freq1.Text) * 1000000 * 10) / 10

        XL1.Text = xl1formula
        XL2.Text = xl2formula
        XL3.Text = xl3formula
        XL4.Text = xl4formula

        ' The ERP rows use the truncated XL figures as shown, whatever the culture writes as
        ' decimal point. With XL1 = 118 at 100 MHz, vp = 1.2421 and PowerWatts = 0.030858, so
        ' 10 · log10(0.030858 / 0.5) = -12.096.
        Dim vp As Double = (xl1formula / 475) * 5
        Dim PowerWatts As Double = (vp ^ 2) / 50
        ' Int floors toward negative infinity, so a negative dB value moves down: -1209.6 becomes
        ' -1210 and the label shows -12.1.
        Wave1_erp.Text = Int((10 * Math.Log10(PowerWatts / 0.5)) * 100) / 100

        ' vp and PowerWatts are shared by all four rows, so each pair must be recomputed from its
        ' own XL before its label is written.
        vp = (xl2formula / 475) * 5
        PowerWatts = (vp ^ 2) / 50
        Wave2_erp.Text = Int((10 * Math.Log10(PowerWatts / 0.5)) * 100) / 100

        vp = (xl3formula / 475) * 5
        PowerWatts = (vp ^ 2) / 50
        Wave3_erp.Text = Int((10 * Math.Log10(PowerWatts / 0.5)) * 100) / 100

        ' With XL4 = 49.9, vp = 0.52526 and PowerWatts = 0.0055180, and the label shows -19.58.
        vp = (xl4formula / 475) * 5
        PowerWatts = (vp ^ 2) / 50
        Wave4_erp.Text = Int((10 * Math.Log10(PowerWatts / 0.5)) * 100) / 100

        ' Magnitude of the floored XL in series with 50 ohms: 118 gives sqrt(13924 + 2500) =
        ' 128.156.
        Dim impedance1 As Double = Math.Sqrt((xl1formula * xl1formula) + (50 * 50))
        Dim impedance2 As Double = Math.Sqrt((xl2formula * xl2formula) + (50 * 50))
        Dim impedance3 As Double = Math.Sqrt((xl3formula * xl3formula) + (50 * 50))
        Dim impedance4 As Double = Math.Sqrt((xl4formula * xl4formula) + (50 * 50))

        ' Capacitance, in farads, whose reactance equals that impedance, C = 1 / (6.28 × f × Z):
        ' 128.156 ohms at 100 MHz gives 1.2425e-11.
        Dim cap1formula As Double = 1 / (6.28 * impedance1 * Val(freq1.Text) * 1000000)
        Dim cap2formula As Double = 1 / (6.28 * impedance2 * Val(freq1.Text) * 1000000)
        Dim cap3formula As Double = 1 / (6.28 * impedance3 * Val(freq1.Text) * 1000000)
        Dim cap4formula As Double = 1 / (6.28 * impedance4 * Val(freq1.Text) * 1000000)

        ' Scaled to picofarads and floored to one decimal, so 12.425 shows as 12.4.
        cap1.Text = Int(cap1formula * 1000000000000 * 10) / 10
        cap2.Text = Int(cap2formula * 1000000000000 * 10) / 10
        cap3.Text = Int(cap3formula * 1000000000000 * 10) / 10
        cap4.Text = Int(cap4formula * 1000000000000 * 10) / 10

        ' Inductance, in henries, whose reactance equals the same impedance, L = Z / (6.28 × f):
        ' 128.156 / 6.28e8 = 2.0407e-7.
        Dim ind1formula As Double = impedance1 / (6.28 * Val(freq1.Text) * 1000000)
        Dim ind2formula As Double = impedance2 / (6.28 * Val(freq1.Text) * 1000000)
        Dim ind3formula As Double = impedance3 / (6.28 * Val(freq1.Text) * 1000000)
        Dim ind4formula As Double = impedance4 / (6.28 * Val(freq1.Text) * 1000000)

        ' Shown in microhenries with three decimals (0.204). The block below shows the same value
        ' in nanohenries with two decimals (204.07).
        inductance1.Text = Int(ind1formula * 1000000 * 1 * 1000) / 1000
        inductance2.Text = Int(ind2formula * 1000000 * 1 * 1000) / 1000
        inductance3.Text = Int(ind3formula * 1000000 * 1 * 1000) / 1000
        inductance4.Text = Int(ind4formula * 1000000 * 1 * 1000) / 1000

        inductance1nH.Text = Int(ind1formula * 1000000 * 1000 * 100) / 100
        inductance2nH.Text = Int(ind2formula * 1000000 * 1000 * 100) / 100
        inductance3nH.Text = Int(ind3formula * 1000000 * 1000 * 100) / 100
        inductance4nH.Text = Int(ind4formula * 1000000 * 1000 * 100) / 100


        'Here's where we begin the 50mhz calculations

        Dim fiftymhzdipoleresult As Double = 0.210526315789473684210526315789 * wave3
        Dim fiftydipinductance As Double = fiftymhzdipoleresult * 0.000000252
        Dim fiftymhzdipoleind As Double = fiftydipinductance * 1000000

        ' 0.631578 × 0.252 = 0.159158 µH, floored to 0.159.
        fiftydipoleInd.Text = Int(fiftymhzdipoleind * 1000) / 1000 'half wave 50 mhz be
        fifty.Text = Int(fiftymhzdipoleresult * 100) / 100 'half wave length
        ' The vp constants do not read freq1, so each ERP label in these rows shows the same
        ' number at every frequency; each row's vp is ten times its length multiplier. Here
        ' 2.10526² / 50 = 0.088643, and 10 · log10(0.177285) = -7.513 floors to -7.52.
        Dim vp50mhz As Double = 2.1052631578947367
        Dim PowerWatts50mhz As Double = (vp50mhz ^ 2) / 50
        fiftyERP.Text = Int((10 * Math.Log10(PowerWatts50mhz / 0.5)) * 100) / 100

        ' Cross rows double the unfloored length: 1.263157 shows as 1.26. Its inductance, 0.318316
        ' µH, is floored to two decimals, giving 0.31.
        fiftyCross.Text = Int(fiftymhzdipoleresult * 2 * 100) / 100 '50 mhz dipole cross
        Dim fiftymhzcrossinductance As Double = fiftymhzdipoleresult * 2 * 0.000000252 '50 mhz dipole cross
        fivedipolecrossInd.Text = Int(fiftymhzcrossinductance * 1000000 * 100) / 100 '50 mhz dipole cross
        ' Each cross vp is four times its row's vp, which adds 20 · log10(4) ≈ 12.04 dB: -7.513 +
        ' 12.041 = 4.528, shown as 4.52.
        Dim vp50mhzcross As Double = 8.421052631578947 '50 mhz dipole cross
        Dim PowerWatts50mhzcross As Double = (vp50mhzcross ^ 2) / 50 '50 mhz dipole cross
        fiftyCrossERP.Text = Int((10 * Math.Log10(PowerWatts50mhzcross / 0.5)) * 100) / 100 '50 mhz dipole cross

        ' From here on, length labels keep three decimals: 3 × 0.315789 = 0.947368 shows as 0.947,
        ' and its inductance as 0.238.
        Dim seventyfivemhzdipoleresult As Double = 0.315789473684210526315789473684210526315789 * wave3
        Dim seventyfivedipinductance As Double = seventyfivemhzdipoleresult * 0.000000252
        Dim seventyfivemhzdipoleind As Double = seventyfivedipinductance * 1000000

        seventyfivedipoleInd.Text = Int(seventyfivemhzdipoleind * 1000) / 1000 '75mhz dipole
        seventyfive.Text = Int(seventyfivemhzdipoleresult * 1000) / 1000 '75mhz dipole

        Dim vp75mhz As Double = 3.1578947368421053
        Dim PowerWatts75mhz As Double = (vp75mhz ^ 2) / 50
        ' 10 · log10(0.398892) = -3.99145, and Int(-399.145) = -400, so the label shows -4.
        seventyfiveERP.Text = Int((10 * Math.Log10(PowerWatts75mhz / 0.5)) * 100) / 100 '75mhz dipole

        seventyfiveCross.Text = Int(seventyfivemhzdipoleresult * 2 * 1000) / 1000 '75 MHz dipole cross
        ' 0.252 × 0.000001 is the same 0.000000252 used elsewhere. At 100 MHz, 1.894736 gives
        ' 0.4774 with four decimals.
        Dim seventyfivemhzcrossinductance As Double = seventyfivemhzdipoleresult * 2 * 0.252 * 0.000001 '75 MHz dipole cross
        sevenfivedipolecrossInd.Text = Int(seventyfivemhzcrossinductance * 1000000 * 10000) / 10000 '75 MHz dipole cross

        ' This is the same value as vp300mhz, so this label and threeERP both show 8.04.
        Dim vp75mhzcross As Double = 12.631578947368421 '75 MHz dipole cross

        Dim PowerWatts75mhzcross As Double = (vp75mhzcross ^ 2) / 50 '75 MHz dipole cross
        seventyfiveCrossERP.Text = Int((10 * Math.Log10(PowerWatts75mhzcross / 0.5)) * 100) / 100 '75 MHz dipole cross


        'Here's where we begin the 150mhz full wave calculations

        'One Fifty Mhz begin

        Dim onefivemhzfullwaveresult As Double = 0.631578947368421052631578947368421052631578 * wave3 'full wave
        Dim onefivemhzfullwaveinductance As Double = onefivemhzfullwaveresult * 0.000000252 'full wave
        Dim onefivemhzfullwaveind As Double = onefivemhzfullwaveinductance * 1000000 'full wave
        onefivedipoleInd.Text = Int(onefivemhzfullwaveind * 1000) / 1000 'full wave
        onefifty.Text = Int(onefivemhzfullwaveresult * 1000) / 1000 'full wave

        Dim vp150mhz As Double = 6.315789473684211 'full wave
        Dim PowerWatts150mhz As Double = (vp150mhz ^ 2) / 50 'full wave
        onefiftyERP.Text = Int((10 * Math.Log10(PowerWatts150mhz / 0.5)) * 100) / 100 'full wave

        onefiftyCross.Text = Int(onefivemhzfullwaveresult * 2 * 1000) / 1000 '150 MHz full wave cross
        Dim onefivemhzcrossinductance As Double = onefivemhzfullwaveresult * 2 * 0.000000252 '150 MHz full wave cross
        onefivedipolecrossInd.Text = Int(onefivemhzcrossinductance * 1000000 * 10000) / 10000 '150 MHz full wave cross

        ' This is the same value as vp600mhz, so onefiftyCrossERP and sixhundredERP both show
        ' 14.07.
        Dim vp150mhzcross As Double = 25.263157894736842 '150 MHz full wave cross
        Dim PowerWatts150mhzcross As Double = (vp150mhzcross ^ 2) / 50 '150 MHz full wave cross
        onefiftyCrossERP.Text = Int((10 * Math.Log10(PowerWatts150mhzcross / 0.5)) * 100) / 100 '150 MHz full wave cross

        '300 Mhz begin

        Dim threedipolemhzresult As Double = 1.26315789473684210526315789473684210526315789 * wave3 '300 MHz full wave
        Dim threedipoleinductance As Double = threedipolemhzresult * 0.000000252 '300 MHz full wave
        Dim threeindresult As Double = threedipoleinductance * 1000000 '300 MHz full wave
        threedipoleInd.Text = Int(threeindresult * 1000) / 1000 '300 MHz full wave
        threehundred.Text = Int(threedipolemhzresult * 1000) / 1000 '300 MHz full wave

        Dim vp300mhz As Double = 12.631578947368421 '300 MHz full wave
        Dim PowerWatts300mhz As Double = (vp300mhz ^ 2) / 50 '300 MHz full wave
        threeERP.Text = Int((10 * Math.Log10(PowerWatts300mhz / 0.5)) * 100) / 100 '300 MHz full wave

        threeCross.Text = Int(threedipolemhzresult * 2 * 1000) / 1000 '300 MHz full wave cross
        Dim threemhzcrossinductance As Double = threedipolemhzresult * 2 * 0.000000252 '300 MHz full wave cross
        threedipolecrossInd.Text = Int(threemhzcrossinductance * 1000000 * 10000) / 10000 '300 MHz full wave cross

        Dim vp300mhzcross As Double = 50.526315789473685 '300 MHz full wave cross
        Dim PowerWatts300mhzcross As Double = (vp300mhzcross ^ 2) / 50 '300 MHz full wave cross
        threeCrossERP.Text = Int((10 * Math.Log10(PowerWatts300mhzcross / 0.5)) * 100) / 100 '300 MHz full wave cross


        '450 Mhz begin

        Dim fourfivedipolemhzresult As Double = 1.894736842105263157894736842105263157895 * wave3 '450 MHz full wave
        Dim fourfivedipoleinductance As Double = fourfivedipolemhzresult * 0.000000252 '450 MHz full wave
        Dim fourfiveindresult As Double = fourfivedipoleinductance * 1000000 '450 MHz full wave
        fourfivedipoleInd.Text = Int(fourfiveindresult * 1000) / 1000 '450 MHz full wave
        fourfifty.Text = Int(fourfivedipolemhzresult * 1000) / 1000 '450 MHz full wave

        Dim vp450mhz As Double = 18.94736842105263 '450 MHz full wave
        Dim PowerWatts450mhz As Double = (vp450mhz ^ 2) / 50 '450 MHz full wave
        fourfiveERP.Text = Int((10 * Math.Log10(PowerWatts450mhz / 0.5)) * 100) / 100 '450 MHz full wave

        fourfiveCross.Text = Int(fourfivedipolemhzresult * 2 * 1000) / 1000 '450 MHz full wave cross
        Dim fourfivemhzcrossinductance As Double = fourfivedipolemhzresult * 2 * 0.000000252 '450 MHz full wave cross
        fourfivedipolecrossInd.Text = Int(fourfivemhzcrossinductance * 1000000 * 10000) / 10000 '450 MHz full wave cross

        Dim vp450mhzcross As Double = 75.78947368421052 '450 MHz full wave cross
        Dim PowerWatts450mhzcross As Double = (vp450mhzcross ^ 2) / 50 '450 MHz full wave cross
        fourfiveCrossERP.Text = Int((10 * Math.Log10(PowerWatts450mhzcross / 0.5)) * 100) / 100 '450 MHz full wave cross

        '600 Mhz begin

        Dim sixdipolemhzresult As Double = 2.526315789473684210526315789474 * wave3 '600 MHz full wave
        Dim sixdipoleinductance As Double = sixdipolemhzresult * 0.000000252 '600 MHz full wave
        Dim sixindresult As Double = sixdipoleinductance * 1000000 '600 MHz full wave
        sixhundredDipoleInd.Text = Int(sixindresult * 1000) / 1000 '600 MHz full wave
        sixhundreddipole.Text = Int(sixdipolemhzresult * 1000) / 1000 '600 MHz full wave

        Dim vp600mhz As Double = 25.263157894736842 '600 MHz full wave
        Dim PowerWatts600mhz As Double = (vp600mhz ^ 2) / 50 '600 MHz full wave
        sixhundredERP.Text = Int((10 * Math.Log10(PowerWatts600mhz / 0.5)) * 100) / 100 '600 MHz full wave

        sixhundredCross.Text = Int(sixdipolemhzresult * 2 * 1000) / 1000 '600 MHz full wave cross
        Dim sixmhzcrossinductance As Double = sixdipolemhzresult * 2 * 0.000000252 '600 MHz full wave cross
        sixhundredCrossInd.Text = Int(sixmhzcrossinductance * 1000000 * 10000) / 10000 '600 MHz full wave cross

        Dim vp600mhzcross As Double = 101.05263157894737 '600 MHz full wave cross
        Dim PowerWatts600mhzcross As Double = (vp600mhzcross ^ 2) / 50 '600 MHz full wave cross
        sixhundredCrossERP.Text = Int((10 * Math.Log10(PowerWatts600mhzcross / 0.5)) * 100) / 100 '600 MHz full wave cross


        '50 Mhz Yagi-Uda Antenna

        'Reflector Start

        Dim reflectorfiftylength As Double = 0.42105263157894735 * wave3

        reflectorSide.Text = Int(reflectorfiftylength * 10000) / 10000 'reflector side length

        Dim reflectorinductance As Double = reflectorfiftylength * 0.000000252

        reflectorInd.Text = Int(reflectorinductance * 1000000 * 10000) / 10000 'reflector inductance

        ' Reactance of that inductance at freq1, in ohms. As with XL1, the 1/f in the length
        ' cancels the f, so it stays near 199.9 at any frequency.
        Dim reflectorimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * reflectorinductance

        ' Angle, in radians, whose tangent is reactance over 50 ohms; for a positive frequency it
        ' lies between 0 and π/2. The next line converts it to degrees with 180/π, so 199.9 / 50
        ' gives about 75.957.
        Dim reflectorfiftyradians As Double = Math.Atan(reflectorimpedance / 50)

        reflectorDynamic.Text = Int((reflectorfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'reflector dynamic reactance 
        ' Same product as reflectorimpedance in another order, shown in Label118 with two decimals
        ' (199.9).
        Dim RdXLReflector As Double = 6.28 * reflectorinductance * Val(freq1.Text) * 1000000

        Label118.Text = Int(RdXLReflector * 100) / 100


        'First Director Start


        Dim firstDirLengthResult As Double = 0.19814947368421050587570621468653 * wave3

        firstDirLength.Text = Int(firstDirLengthResult * 10000) / 10000 'First Dir side length

        Dim firstdirinductance As Double = firstDirLengthResult * 0.000000252

        firstdirectorInd.Text = Int(firstdirinductance * 1000000 * 10000) / 10000 'First Dir inductance

        Dim firstdirimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * firstdirinductance

        Dim firstdirfiftyradians As Double = Math.Atan(firstdirimpedance / 50)

        firstDirDynamic.Text = Int((firstdirfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'First Dir dynamic reactance 
        Dim RdXLFirstDir As Double = 6.28 * firstdirinductance * Val(freq1.Text) * 1000000

        Label119.Text = Int(RdXLFirstDir * 100) / 100


        'Second Director Start


        Dim secondDirLengthResult As Double = 0.1924842105263158 * wave3

        secondDirLength.Text = Int(secondDirLengthResult * 10000) / 10000 'Second Dir side length

        Dim seconddirinductance As Double = secondDirLengthResult * 0.000000252

        secondDirInd.Text = Int(seconddirinductance * 1000000 * 10000) / 10000 'Second Dir inductance

        Dim seconddirimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * seconddirinductance

        Dim seconddirfiftyradians As Double = Math.Atan(seconddirimpedance / 50)

        seconddirDynamic.Text = Int((seconddirfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'Second Dir dynamic reactance 
        Dim RdXLSecondDir As Double = 6.28 * seconddirinductance * Val(freq1.Text) * 1000000

        Label120.Text = Int(RdXLSecondDir * 100) / 100


        'Third Director Start


        Dim thirdDirLengthResult As Double = 0.189776842105263158 * wave3

        thirddirlength.Text = Int(thirdDirLengthResult * 10000) / 10000 'third Dir side length

        Dim thirddirinductance As Double = thirdDirLengthResult * 0.000000252

        thirddirind.Text = Int(thirddirinductance * 1000000 * 10000) / 10000 'third Dir inductance

        Dim thirddirimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * thirddirinductance

        Dim thirddirfiftyradians As Double = Math.Atan(thirddirimpedance / 50)

        thirddirdynamic.Text = Int((thirddirfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'third Dir dynamic reactance 
        Dim RdXLthirdDir As Double = 6.28 * thirddirinductance * Val(freq1.Text) * 1000000

        Label121.Text = Int(RdXLthirdDir * 100) / 100


        'Fourth Director Start


        Dim fourthDirLengthResult As Double = 0.188442105263157895 * wave3

        fourthdirlength.Text = Int(fourthDirLengthResult * 10000) / 10000 'fourth Dir side length

        Dim fourthdirinductance As Double = fourthDirLengthResult * 0.000000252

        fourthdirInd.Text = Int(fourthdirinductance * 1000000 * 10000) / 10000 'fourth Dir inductance

        Dim fourthdirimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * fourthdirinductance

        Dim fourthdirfiftyradians As Double = Math.Atan(fourthdirimpedance / 50)

        fourthdirDynamic.Text = Int((fourthdirfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'fourth Dir dynamic reactance 
        Dim RdXLfourthDir As Double = 6.28 * fourthdirinductance * Val(freq1.Text) * 1000000

        Label122.Text = Int(RdXLfourthDir * 100) / 100

        'Fifth Director Start


        Dim fifthDirLengthResult As Double = 0.187789473684210526316 * wave3

        fifthdirlength.Text = Int(fifthDirLengthResult * 10000) / 10000 'fifth Dir side length

        Dim fifthdirinductance As Double = fifthDirLengthResult * 0.000000252

        fifthdirInd.Text = Int(fifthdirinductance * 1000000 * 10000) / 10000 'fifth Dir inductance

        Dim fifthdirimpedance As Double = 6.28 * Val(freq1.Text) * 1000000 * fifthdirinductance

        Dim fifthdirfiftyradians As Double = Math.Atan(fifthdirimpedance / 50)

        fifthdirDynamic.Text = Int((fifthdirfiftyradians * 57.295779513082320876798154814105) * 1000) / 1000 'fifth Dir dynamic reactance 
        Dim RdXLfifthDir As Double = 6.28 * fifthdirinductance * Val(freq1.Text) * 1000000

        Label123.Text = Int(RdXLfifthDir * 100) / 100

    End Sub
    ''' <summary>
    ''' Restores the starting look: freq1 is emptied and each label that calbtn_Click writes gets a
    ''' dash placeholder. No other state is held, so the next calculation depends only on what is
    ''' typed afterwards.
    ''' </summary>
    Private Sub Clearbtn_Click(sender As Object, e As EventArgs) Handles clear_btn.Click
        freq1.Text = ""
        Sum1.Text = "------"
        Sum2.Text = "------"
        Sum3.Text = "------"
        Sum4.Text = "------"
        WireInd1.Text = "------"
        WireInd2.Text = "------"
        WireInd3.Text = "------"
        WireInd4.Text = "------"
        XL1.Text = "------"
        XL2.Text = "------"
        XL3.Text = "------"
        XL4.Text = "------"
        cap1.Text = "------"
        cap2.Text = "------"
        cap3.Text = "------"
        cap4.Text = "------"
        inductance1.Text = "------"
        inductance2.Text = "------"
        inductance3.Text = "------"
        inductance4.Text = "------"
        inductance1nH.Text = "------"
        inductance2nH.Text = "------"
        inductance3nH.Text = "------"
        inductance4nH.Text = "------"
        Wave4_erp.Text = "------"
        Wave3_erp.Text = "------"
        Wave2_erp.Text = "------"
        Wave1_erp.Text = "------"
        fifty.Text = "------"
        seventyfive.Text = "------"
        onefifty.Text = "------"
        threehundred.Text = "------"
        fourfifty.Text = "------"
        fiftyERP.Text = "------"
        seventyfiveERP.Text = "------"
        onefiftyERP.Text = "------"
        threeERP.Text = "------"
        fourfivedipoleInd.Text = "------"
        fourfiveERP.Text = "------"
        fiftydipoleInd.Text = "------"
        fivedipolecrossInd.Text = "------"
        fiftyCross.Text = "------"
        fiftyCrossERP.Text = "------"
        seventyfivedipoleInd.Text = "------"
        sevenfivedipolecrossInd.Text = "------"
        onefivedipolecrossInd.Text = "------"
        onefivedipoleInd.Text = "------"
        threedipoleInd.Text = "------"
        threedipolecrossInd.Text = "------"
        seventyfiveCross.Text = "------"
        seventyfiveCrossERP.Text = "------"
        onefiftyCross.Text = "------"
        onefiftyCrossERP.Text = "------"
        threeCross.Text = "------"
        threeCrossERP.Text = "------"
        fourfiveCross.Text = "------"
        fourfiveCrossERP.Text = "------"
        fourfivedipolecrossInd.Text = "------"
        sixhundredDipoleInd.Text = "------"
        sixhundredCrossInd.Text = "------"
        sixhundredCrossERP.Text = "------"
        sixhundreddipole.Text = "------"
        sixhundredERP.Text = "------"
        sixhundredCross.Text = "------"
        reflectorSide.Text = "------"
        reflectorInd.Text = "------"
        reflectorDynamic.Text = "------"
        firstDirLength.Text = "------"
        firstdirectorInd.Text = "------"
        firstDirDynamic.Text = "------"
        secondDirLength.Text = "------"
        secondDirInd.Text = "------"
        seconddirDynamic.Text = "------"
        thirddirind.Text = "------"
        thirddirlength.Text = "------"
        thirddirdynamic.Text = "------"
        fourthdirInd.Text = "------"
        fourthdirlength.Text = "------"
        fourthdirDynamic.Text = "------"
        fifthdirInd.Text = "------"
        fifthdirlength.Text = "------"
        fifthdirDynamic.Text = "------"
        ' The Yagi reactance labels get eight dashes, where the others get six.
        Label118.Text = "--------"
        Label119.Text = "--------"
        Label120.Text = "--------"
        Label121.Text = "--------"
        Label122.Text = "--------"
        Label123.Text = "--------"

    End Sub
    ''' <summary>
    ''' This handler is empty, so editing the frequency leaves the previous results on screen until
    ''' calbtn_Click runs again.
    ''' </summary>
    Private Sub freq1_TextChanged(sender As Object, e As EventArgs) Handles freq1.TextChanged
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
    End Sub

    ''' <summary>
    ''' The result-label Click handlers below have empty bodies, so clicking a result changes
    ''' nothing.
    ''' </summary>
    Private Sub Sum3_Click(sender As Object, e As EventArgs) Handles Sum3.Click

    End Sub

    Private Sub Sum2_Click(sender As Object, e As EventArgs) Handles Sum2.Click

    End Sub

    Private Sub Sum1_Click(sender As Object, e As EventArgs) Handles Sum1.Click

    End Sub

    ''' <summary>
    ''' It has no Handles clause, so this declaration does not attach it to any event.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs)



    End Sub

    Private Sub XL1_Click(sender As Object, e As EventArgs) Handles XL1.Click

    End Sub

    Private Sub XL2_Click(sender As Object, e As EventArgs) Handles XL2.Click

    End Sub

    Private Sub XL3_Click(sender As Object, e As EventArgs) Handles XL3.Click

    End Sub

    Private Sub cap1_Click(sender As Object, e As EventArgs) Handles cap1.Click

    End Sub

    Private Sub cap2_Click(sender As Object, e As EventArgs) Handles cap2.Click

    End Sub

    Private Sub cap3_Click(sender As Object, e As EventArgs) Handles cap3.Click

    End Sub

    Private Sub WireInd1_Click(sender As Object, e As EventArgs) Handles WireInd1.Click

    End Sub

    Private Sub WireInd2_Click(sender As Object, e As EventArgs) Handles WireInd2.Click

    End Sub

    Private Sub WireInd3_Click(sender As Object, e As EventArgs) Handles WireInd3.Click

    End Sub

    Private Sub fifty_Click(sender As Object, e As EventArgs) Handles fifty.Click

    End Sub

    Private Sub seventyfive_Click(sender As Object, e As EventArgs) Handles seventyfive.Click

    End Sub

    Private Sub onefifty_Click(sender As Object, e As EventArgs) Handles onefifty.Click

    End Sub

    Private Sub threehundred_Click(sender As Object, e As EventArgs) Handles threehundred.Click


    End Sub


    Private Sub fourfifty_Click(sender As Object, e As EventArgs) Handles fourfifty.Click

    End Sub


    Private Sub fiftyERP_Click(sender As Object, e As EventArgs) Handles fiftyERP.Click

    End Sub

    Private Sub seventyfiveERP_Click(sender As Object, e As EventArgs) Handles seventyfiveERP.Click

    End Sub

    Private Sub onefiftyERP_Click(sender As Object, e As EventArgs) Handles onefiftyERP.Click

    End Sub

    Private Sub threeERP_Click(sender As Object, e As EventArgs) Handles threeERP.Click

    End Sub

    Private Sub fourfiveERP_Click(sender As Object, e As EventArgs) Handles fourfiveERP.Click

    End Sub

    Private Sub fiftyCross_Click(sender As Object, e As EventArgs) Handles fiftyCross.Click

    End Sub

    Private Sub fiftyCrossERP_Click(sender As Object, e As EventArgs) Handles fiftyCrossERP.Click

    End Sub

    Private Sub seventyfiveCross_Click(sender As Object, e As EventArgs) Handles seventyfiveCross.Click

    End Sub

    Private Sub SeventyfiveCrossERP_Click(sender As Object, e As EventArgs) Handles seventyfiveCrossERP.Click


    End Sub

    Private Sub onefiftyCross_Click(sender As Object, e As EventArgs) Handles onefiftyCross.Click

    End Sub

    Private Sub onefiftyCrossERP_Click(sender As Object, e As EventArgs) Handles onefiftyCrossERP.Click

    End Sub

    Private Sub ThreeCross_Click(sender As Object, e As EventArgs) Handles threeCross.Click

    End Sub

    Private Sub ThreeCrossERP_Click(sender As Object, e As EventArgs) Handles threeCrossERP.Click

    End Sub

    Private Sub FourfiveCross_Click(sender As Object, e As EventArgs) Handles fourfiveCross.Click

    End Sub

    Private Sub FourfiveCrossERP_Click(sender As Object, e As EventArgs) Handles fourfiveCrossERP.Click

    End Sub

    Private Sub FiftydipoleInd_Click(sender As Object, e As EventArgs) Handles fiftydipoleInd.Click

    End Sub

    Private Sub SeventyfivedipoleInd_Click(sender As Object, e As EventArgs) Handles seventyfivedipoleInd.Click

    End Sub

    Private Sub OnefivedipoleInd_Click(sender As Object, e As EventArgs) Handles onefivedipoleInd.Click

    End Sub

    Private Sub ThreedipoleInd_Click(sender As Object, e As EventArgs) Handles threedipoleInd.Click

    End Sub

    Private Sub FourfivedipoleInd_Click(sender As Object, e As EventArgs) Handles fourfivedipoleInd.Click

    End Sub

    Private Sub FivedipolecrossInd_Click(sender As Object, e As EventArgs) Handles fivedipolecrossInd.Click

    End Sub

    Private Sub SevenfivedipolecrossInd_Click(sender As Object, e As EventArgs) Handles sevenfivedipolecrossInd.Click

    End Sub

    Private Sub OnefivedipolecrossInd_Click(sender As Object, e As EventArgs) Handles onefivedipolecrossInd.Click

    End Sub

    Private Sub ThreedipolecrossInd_Click(sender As Object, e As EventArgs) Handles threedipolecrossInd.Click

    End Sub

    Private Sub FourfivedipolecrossInd_Click(sender As Object, e As EventArgs) Handles fourfivedipolecrossInd.Click

    End Sub

    Private Sub Sixhundreddipole_Click(sender As Object, e As EventArgs) Handles sixhundreddipole.Click

    End Sub

    Private Sub SixhundredDipoleInd_Click(sender As Object, e As EventArgs) Handles sixhundredDipoleInd.Click

    End Sub

    Private Sub SixhundredERP_Click(sender As Object, e As EventArgs) Handles sixhundredERP.Click

    End Sub


End Class

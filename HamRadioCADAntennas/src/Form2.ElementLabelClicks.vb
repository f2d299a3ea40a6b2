Partial Public Class Form2
    Inherits Form


    ''' <summary>
    ''' Clicking this label runs no code. Its text is set only by calbtn_Click, which shows twice
    ''' the 600 MHz length to three decimals, and by Clearbtn_Click, which puts back six dashes.
    ''' </summary>
    Private Sub SixhundredCross_Click(sender As Object, e As EventArgs) Handles sixhundredCross.Click

    End Sub

    ''' <summary>
    ''' calbtn_Click fills this from the doubled 600 MHz length times 0.000000252, scaled to micro
    ''' and cut to four decimals.
    ''' </summary>
    Private Sub SixhundredCrossInd_Click(sender As Object, e As EventArgs) Handles sixhundredCrossInd.Click

    End Sub

    ''' <summary>
    ''' The figure shown here comes from a fixed vp of 101.05, so it stays the same whatever
    ''' frequency is entered.
    ''' </summary>
    Private Sub SixhundredCrossERP_Click(sender As Object, e As EventArgs) Handles sixhundredCrossERP.Click

    End Sub

    ''' <summary>
    ''' Shows 0.42105 times wave3 to four decimals, which is 1.2631 at 100 MHz.
    ''' </summary>
    Private Sub ReflectorSide_Click(sender As Object, e As EventArgs) Handles reflectorSide.Click

    End Sub

    Private Sub ReflectorInd_Click(sender As Object, e As EventArgs) Handles reflectorInd.Click

    End Sub

    Private Sub FirstDirLength_Click(sender As Object, e As EventArgs) Handles firstDirLength.Click

    End Sub

    Private Sub SecondDirLength_Click(sender As Object, e As EventArgs) Handles secondDirLength.Click

    End Sub

    Private Sub SecondDirInd_Click(sender As Object, e As EventArgs) Handles secondDirInd.Click

    End Sub

    Private Sub FirstdirectorInd_Click(sender As Object, e As EventArgs) Handles firstdirectorInd.Click

    End Sub

    ''' <summary>
    ''' Shows the Atan phase angle in degrees, cut to three decimals, about 75.96 at 100 MHz.
    ''' </summary>
    Private Sub ReflectorDynamic_Click(sender As Object, e As EventArgs) Handles reflectorDynamic.Click

    End Sub

    Private Sub FirstDirDynamic_Click(sender As Object, e As EventArgs) Handles firstDirDynamic.Click

    End Sub

    Private Sub SeconddirDynamic_Click(sender As Object, e As EventArgs) Handles seconddirDynamic.Click

    End Sub

    Private Sub inductance1_Click(sender As Object, e As EventArgs) Handles inductance1.Click

    End Sub

    Private Sub inductance2_Click(sender As Object, e As EventArgs) Handles inductance2.Click

    End Sub

    Private Sub inductance3_Click(sender As Object, e As EventArgs) Handles inductance3.Click

    End Sub

    ''' <summary>
    ''' The nH figure is truncated on its own, not derived from the µH label's text.
    ''' </summary>
    Private Sub inductance1nH_Click(sender As Object, e As EventArgs) Handles inductance1nH.Click

    End Sub

    Private Sub inductance2nH_Click(sender As Object, e As EventArgs) Handles inductance2nH.Click

    End Sub

    Private Sub inductance3nH_Click(sender As Object, e As EventArgs) Handles inductance3nH.Click

    End Sub

    Private Sub thirddirlength_Click(sender As Object, e As EventArgs) Handles thirddirlength.Click

    End Sub

    Private Sub thirddirInd_Click(sender As Object, e As EventArgs) Handles thirddirind.Click

    End Sub

    Private Sub thirddirdynamic_Click(sender As Object, e As EventArgs) Handles thirddirdynamic.Click

    End Sub

    Private Sub fourthdirlength_Click(sender As Object, e As EventArgs) Handles fourthdirlength.Click

    End Sub

    Private Sub FourthdirInd_Click(sender As Object, e As EventArgs) Handles fourthdirInd.Click

    End Sub

    Private Sub FourthdirDynamic_Click(sender As Object, e As EventArgs) Handles fourthdirDynamic.Click

    End Sub

    Private Sub Fifthdirlength_Click(sender As Object, e As EventArgs) Handles fifthdirlength.Click

    End Sub

    Private Sub FifthdirInd_Click(sender As Object, e As EventArgs) Handles fifthdirInd.Click

    End Sub

    Private Sub FifthdirDynamic_Click(sender As Object, e As EventArgs) Handles fifthdirDynamic.Click

    End Sub

    ''' <summary>
    ''' Label118 holds the reflector reactance in ohms. Clearbtn_Click resets it to eight dashes
    ''' rather than the six used for most labels.
    ''' </summary>
    Private Sub Label118_Click(sender As Object, e As EventArgs) Handles Label118.Click

    End Sub

    Private Sub Wave3_erp_Click(sender As Object, e As EventArgs) Handles Wave3_erp.Click

    End Sub

    Private Sub Wave2_erp_Click(sender As Object, e As EventArgs) Handles Wave2_erp.Click

    End Sub

    Private Sub Wave1_erp_Click(sender As Object, e As EventArgs) Handles Wave1_erp.Click

    End Sub

    ''' <summary>
    ''' Wave4_erp is the only ERP row fed by an XL cut to tenths rather than whole ohms.
    ''' </summary>
    Private Sub Wave4_erp_Click(sender As Object, e As EventArgs) Handles Wave4_erp.Click

    End Sub

End Class

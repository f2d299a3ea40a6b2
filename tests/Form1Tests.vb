' Form1 as its program runs it: a new form, shown, typed into and clicked by control name.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Runs before each test, since xUnit makes a new instance per test; the expected strings below
    ''' use "." decimals and the invariant spelling of Infinity and NaN.
    ''' </summary>
    Public Sub New()
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ''' <summary>
    ''' Controls(name) searches only the form's direct children and returns Nothing for an unknown
    ''' name, so a renamed control surfaces as a NullReferenceException here.
    ''' </summary>
    Private Shared Function Calculate(freq As String, length As String, dia As String) As Form
        Dim f As New anetnna_design_app.Form1()
        f.Show()
        f.Controls("TextBox1").Text = freq
        f.Controls("LengthMm").Text = length
        f.Controls("DiaMm").Text = dia
        ' Show above is required: PerformClick raises Click only when the button can be selected,
        ' which it cannot be on a hidden form.
        CType(f.Controls("FreqInput"), Button).PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Calculate_FillsElementCoilAndTestFrequencyRows()
        ' Inputs are 14.2 MHz, 30 mm length and 20 mm diameter; each row's text is compared
        ' character for character.
        Using f = Calculate("14.2", "30", "20")
            Assert.Equal("21.1267 metres @ 14.2 MHz @ ind = 6.336 uH @ full wave length", f.Controls("TextBox2").Text)
            Assert.Equal("50 ohms @ 75.963 degrees @ length 7.4761 m  @ ind = 2.2428 uH", f.Controls("TextBox3").Text)
            Assert.Equal("50 ohms @ 63.434 degrees @ length 3.738 m @ ind = 1.1214 uH", f.Controls("TextBox4").Text)
            Assert.Equal("50 ohms @ 60.727 degrees @ length 3.3343 m @ ind = 1.0003 uH", f.Controls("TextBox9").Text)
            Assert.Equal("24 turns @ arc of 302.4 degrees", f.Controls("TextBox10").Text)
            Assert.Equal("14 turns @ arc of 273.5 degrees", f.Controls("TextBox11").Text)
            Assert.Equal("9 turns @ arc of 302.4 degrees", f.Controls("TextBox17").Text)
            ' Each test frequency uses its own row's inductance before the 0.006 cut.
            Assert.Equal("3548", f.Controls("TextBox19").Text)
            Assert.Equal("7096", f.Controls("TextBox20").Text)
            Assert.Equal("7955", f.Controls("TextBox25").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NonNumericFrequency_ReadsAsZeroWithoutThrowing()
        ' "abc" reads as a zero frequency; Double division by zero gives positive Infinity rather
        ' than an exception.
        Using f = Calculate("abc", "30", "20")
            Assert.StartsWith(CStr(Double.PositiveInfinity) & " metres @ 0 MHz", f.Controls("TextBox2").Text)
            Assert.Equal("0", f.Controls("TextBox19").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroCoilDiameter_ShowsNoTurnsFigureWithoutThrowing()
        ' A zero diameter yields Infinity turns and a NaN arc, while TextBox19 keeps 3548, so that
        ' row does not depend on the diameter.
        Using f = Calculate("14.2", "30", "0")
            Assert.Equal(CStr(Double.PositiveInfinity) & " turns @ arc of " & CStr(Double.NaN) & " degrees", f.Controls("TextBox11").Text)
            Assert.Equal("3548", f.Controls("TextBox19").Text)
        End Using
    End Sub

End Class

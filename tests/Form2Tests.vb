' Form2 as its program runs it: a new form, shown (which runs its Load handler), typed into and
' clicked by control name. Its RTF file is found only with MONO_IOMAP=all, as the README runs it.
Public Class Form2Tests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one; the expected
    ''' strings use "." decimals and the invariant spelling of Infinity and NaN, so the culture is
    ''' fixed before any number is parsed or formatted.
    ''' </summary>
    Public Sub New()
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ''' <summary>
    ''' Caller owns the returned form and disposes it with Using; Show must come first because the
    ''' Load handler runs then, and PerformClick raises Click only on a button that can be selected,
    ''' which a hidden form's button cannot.
    ''' </summary>
    Private Shared Function Calculate(freq As String) As Form
        Dim f As New Ham_Radio_CAD_Antenna_s.Form2()
        f.Show()
        f.Controls("freq1").Text = freq
        CType(f.Controls("calbtn"), Button).PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Environment.CurrentDirectory is process-wide, which is one reason test parallelization is
    ''' disabled; the directory is set before Show because Load runs inside Show, and Finally
    ''' restores it even if Show throws.
    ''' </summary>
    Private Shared Function ShowFrom(dir As String) As Form
        Dim start As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            Dim f As New Ham_Radio_CAD_Antenna_s.Form2()
            f.Show()
            Return f
        Finally
            Environment.CurrentDirectory = start
        End Try
    End Function

    <Fact>
    Public Sub Calculate_FillsWaveMatchDipoleCrossAndBeamRows()
        Using f = Calculate("100")
            Dim shown = Function(name As String) f.Controls(name).Text
            ' Results for 100 MHz; Sum1 to Sum3 double at each step, 0.75, 1.5, 3.
            Assert.Equal({"0.75", "1.5", "3", "0.3157"}, {shown("Sum1"), shown("Sum2"), shown("Sum3"), shown("Sum4")})
            Assert.Equal("0.0795", shown("WireInd4"))
            Assert.Equal({"118", "49.9"}, {shown("XL1"), shown("XL4")})
            ' The ERP floors -12.096 toward negative infinity.
            Assert.Equal("-12.1", shown("Wave1_erp"))
            Assert.Equal({"12.4", "0.204", "204.07"}, {shown("cap1"), shown("inductance1"), shown("inductance1nH")})
            Assert.Equal({"0.63", "0.159", "-7.52"}, {shown("fifty"), shown("fiftydipoleInd"), shown("fiftyERP")})
            Assert.Equal({"1.26", "4.52"}, {shown("fiftyCross"), shown("fiftyCrossERP")})
            Assert.Equal({"15.157", "3.8197", "26.11"}, {shown("sixhundredCross"), shown("sixhundredCrossInd"), shown("sixhundredCrossERP")})
            Assert.Equal({"1.2631", "0.3183", "75.957", "199.9"}, {shown("reflectorSide"), shown("reflectorInd"), shown("reflectorDynamic"), shown("Label118")})
            Assert.Equal({"0.5633", "0.1419", "60.715", "89.15"}, {shown("fifthdirlength"), shown("fifthdirInd"), shown("fifthdirDynamic"), shown("Label123")})
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllValues_EmptiesFrequencyAndDashesEveryResult()
        Using f As New Ham_Radio_CAD_Antenna_s.Form2()
            f.Show()
            ' Snapshots every top-level Label's text by name; ToDictionary throws on a duplicate
            ' name, so this also requires unique Label names.
            Dim before = f.Controls.OfType(Of Label)().ToDictionary(Function(l) l.Name, Function(l) l.Text)
            f.Controls("freq1").Text = "100"
            CType(f.Controls("calbtn"), Button).PerformClick()
            ' Result labels are found as those whose text the calculation changed, and 88 of them
            ' must change.
            Dim results = f.Controls.OfType(Of Label)().Where(Function(l) l.Text <> before(l.Name)).ToList()
            Assert.Equal(88, results.Count)

            CType(f.Controls("clear_btn"), Button).PerformClick()

            Assert.Equal("", f.Controls("freq1").Text)
            ' Each cleared result must read exactly six or eight dashes.
            Assert.All(results, Sub(l) Assert.Matches("^-{6}(--)?$", l.Text))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFrequency_ReadsAsZeroWithoutThrowing()
        ' An empty frequency reads as zero, so Sum3 becomes Infinity and XL1 NaN instead of an
        ' exception.
        Using f = Calculate("")
            Assert.Equal(CStr(Double.PositiveInfinity), f.Controls("Sum3").Text)
            Assert.Equal(CStr(Double.NaN), f.Controls("XL1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_WhereTheFileIs_ShowsTitleAndTechnicalNotes()
        ' The test binaries' own directory, where the RTF file is expected to sit next to them.
        Using f = ShowFrom(AppDomain.CurrentDomain.BaseDirectory)
            Assert.Equal("Antenna design results", f.Text)
            Assert.StartsWith("Antenna design results: technical notes", f.Controls("RichTextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_WithoutTheFile_ShowsWhereToPlaceIt()
        ' A fresh random directory, so the RTF file cannot be found from it.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        Try
            Using f = ShowFrom(dir)
                Assert.Equal("rtf text file not found. Place both program files into 'C:\Ham Radio Antenna CAD\' directory for correct function", f.Controls("RichTextBox4").Text)
            End Using
        Finally
            ' Non-recursive Delete succeeds only on an empty directory, which holds because
            ' nothing is written into it.
            IO.Directory.Delete(dir)
        End Try
    End Sub

End Class

''' <summary>No key here passes CheckLicense: the program stays in demo mode.</summary>
Public Class LicenseTests
    Inherits FormsTest

    ''' <summary>
    ''' A failing key entered through Form5_SerialNo, opened by MenuItem1, must bring up a dialog,
    ''' store no licence file and leave the demo label visible.
    ''' </summary>
    <Fact>
    Public Sub FailingKeyIsNotStoredAndDemoStays()
        WhenShown(Of Form5_SerialNo)(Sub(f)
                                         f.TBS1.Text = "C8AB"
                                         f.TBS2.Text = "123456"
                                         f.TBS3.Text = "XX22XXXXX"
                                         Answer("OK")
                                         f.ButtonFunction1.PerformClick()
                                     End Sub)
        Main.MenuItem1.PerformClick()

        Assert.NotNull(Answered)
        Assert.False(File.Exists(Form1.FileSerialNo))
        Assert.True(Main.LabelDemo.Visible)
    End Sub

    ''' <summary>
    ''' Rows vary around C8AB, 123456, XX21XXXXX: a shorter prefix, digits or checksum, another
    ''' first letter, a non-digit, or other digit and checksum pairs; CheckLicense must refuse every
    ''' one.
    ''' </summary>
    <Theory>
    <InlineData("C8A", "123456", "XX21XXXXX")>
    <InlineData("C8AB", "12345", "XX21XXXXX")>
    <InlineData("C8AB", "123456", "XX21XXXX")>
    <InlineData("X8AB", "123456", "XX21XXXXX")>
    <InlineData("C8AB", "12345x", "XX21XXXXX")>
    <InlineData("C8AB", "000000", "XX00XXXXX")>
    <InlineData("C8AB", "111111", "XX06XXXXX")>
    <InlineData("C8AB", "123456", "XX22XXXXX")>
    Public Sub CheckLicenseRefusesEachRule(prefix As String, digits As String, checksum As String)
        Assert.False(New License().CheckLicense(prefix, digits, checksum))
    End Sub

    <Fact>
    Public Sub ReadLicenseReadsWhatWriteLicenseWrote()
        Dim written As New License
        written.WriteLicense("AB12", "345678", "CDEFGHIJK")

        ' A second License instance reads back, so the values come from what WriteLicense stored
        ' rather than from the first object.
        Dim read As New License
        Assert.True(read.ReadLicense())
        Assert.Equal({"AB12", "345678", "CDEFGHIJK"}, {read.Prefix, read.Digits, read.Checksum})
        Assert.False(read.CompleteCheckLicense())
    End Sub
End Class

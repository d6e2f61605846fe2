Imports System.Windows.Forms
Imports meldania
Imports Xunit

' Drives Form1 as a user would: the window shown, the buttons clicked, the labels read.
Public Class Form1Tests

    ''' <summary>
    ''' Parses the named control's text with CDbl, so it uses the current culture's decimal
    ''' separator and throws if the text is not numeric.
    ''' </summary>
    Private Shared Function Figure(form As Form, name As String) As Double
        Return CDbl(form.Controls(name).Text)
    End Function

    <Fact>
    Public Sub MainOpensTheAnalyzerWindow()
        Dim title As String = Nothing
        Dim closeFirstForm As EventHandler =
            Sub(sender, e)
                If Application.OpenForms.Count > 0 Then
                    title = Application.OpenForms(0).Text
                    Application.OpenForms(0).Close()
                End If
            End Sub
        ' Main blocks in its message loop, so once that loop goes idle this handler records the
        ' first open form's title and closes it, letting Main return.
        AddHandler Application.Idle, closeFirstForm
        Try
            Form1.Main()
        Finally
            ' Application.Idle is shared, so the handler is removed even when Main throws, keeping
            ' it out of other tests.
            RemoveHandler Application.Idle, closeFirstForm
        End Try
        Assert.Equal("horizontal dial data analyzer", title)
    End Sub

    <Fact>
    Public Sub InitializeFillsTheExamplePlaceAndItsCorrection()
        Using form As New Form1
            form.Show()
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal(32.75, Figure(form, "TextBox2"))
            Assert.Equal(108.2, Figure(form, "TextBox3"))
            Assert.Equal(105.0, Figure(form, "TextBox4"))
            ' The correction is (108.2 - 105) / 15 = 0.21333 hours, compared to 5 decimal places.
            Assert.Equal(0.21333, Figure(form, "Label3"), 5)
            Assert.Equal("CALCULATE", form.Controls("Button2").Text)
        End Using
    End Sub

    ' Longitude 80 on meridian 75 puts the sun 20 minutes behind the clock: morning hour lines
    ' take hours + 0.3333, afternoon ones hours - 0.3333, and the 6 o'clock morning line goes
    ' past 90 degrees. Longitude 70, east of the meridian, takes the afternoon one past 90.
    <Fact>
    Public Sub CalculateGivesEveryHourLineFromTheTypedPlace()
        Using form As New Form1
            form.Show()
            form.Controls("TextBox2").Text = "40"
            form.Controls("TextBox3").Text = "80"
            form.Controls("TextBox4").Text = "75"
            CType(form.Controls("Button2"), Button).PerformClick()
            ' The correction is (80 - 75) / 15 = 0.33333 hours.
            Assert.Equal(0.33333, Figure(form, "Label3"), 5)
            Dim morning() As Double = {3.21874, 13.16785, 24.23183, 37.4538, 54.04126, 74.66032, 97.7509}
            Dim afternoon() As Double = {-3.21874, 6.46637, 16.68544, 28.34083, 42.5519, 60.47997, 82.24933}
            For hour As Integer = 0 To 6
                ' Hour index h reads the morning figure from Label(10 + 4h) and the afternoon
                ' figure from Label(11 + 4h), so h = 6 reads Label34 and Label35.
                Assert.Equal(morning(hour), Figure(form, "Label" & (10 + 4 * hour)), 3)
                Assert.Equal(afternoon(hour), Figure(form, "Label" & (11 + 4 * hour)), 3)
            Next
            Assert.Equal("Horizontal Dial figures ready", form.Controls("Label1").Text)
            Assert.Equal("calculated", form.Controls("Button2").Text)
            ' With longitude 70 the correction becomes -0.33333, so the 6 o'clock figures swap:
            ' Label34 now shows the former afternoon value and Label35 the former morning one.
            form.Controls("TextBox3").Text = "70"
            CType(form.Controls("Button2"), Button).PerformClick()
            Assert.Equal(82.24933, Figure(form, "Label34"), 3)
            Assert.Equal(97.7509, Figure(form, "Label35"), 3)
        End Using
    End Sub

End Class

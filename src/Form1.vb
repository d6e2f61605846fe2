Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Shared Sub Main()
        Application.Run(New Form1)
    End Sub

#Region "entering data section"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

       
        Label1.text = "horizontal dial setup"
        TextBox2.text = 32.75'latitude of example
        TextBox3.Text = 108.2 'longitude of example
        TextBox4.Text = 105  'legal meridian
        ' Four minutes of clock time per degree from the meridian, in hours: (108.2 - 105) * 4 /
        ' 60 = 0.2133.
        label3.text = (4 * (Cdbl(TextBox3.Text) - cdbl(TextBox4.text))) / 60 '(travel time)
        Button2.text = "CALCULATE"

    End Sub

    ''' <summary>
    ''' CDbl throws if a text box still holds non-numeric text, such as its designer placeholder.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Label1.text = "Horizontal Dial figures ready"

        ' Recomputed first because every line below reads Label3, and the text boxes may have
        ' changed since initialize.
        Label3.text = (4 * (Cdbl(TextBox3.Text) - cdbl(TextBox4.text))) / 60 '(travel time)

        Button2.text = "calculated"
        ' Angle is atan(sin(latitude) * tan(15 degrees per hour * hours)), where 3.1416 / 180 and
        ' 180 / 3.1416 convert between degrees and radians. Latitude 32.75 with correction 0.2133
        ' gives about 1.73 degrees at noon.
        Label10.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (0 + Label3.text))) 'CONVERTS "ATAN" FROM RADIANS TO DEGREES

        Label11.text = -label10.text 

        Label14.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (1 + Label3.text)))
        
        Label15.text = (180 / 3.1416) * System.Math.Atan(Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (1 - Label3.text)))

        Label18.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (2 + Label3.text)))

        Label19.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (2 - Label3.text)))

        Label22.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (3 + Label3.text)))

        Label23.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (3 - Label3.text)))

        Label26.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (4 + Label3.text)))

        Label27.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (4 - Label3.text)))

        Label30.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (5 + Label3.text)))

        Label31.text = (180 / 3.1416) * System.Math.Atan(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Tan((15 * 3.1416 / 180) * (5 - Label3.text)))

        ' 15 * (6 +/- correction) can pass 90 degrees, so the six o'clock lines take Atan2 of
        ' sin(latitude) * sin(hour angle) over cos(hour angle), which goes on past 90 degrees.
        Label34.text = (180 / 3.1416) * System.Math.Atan2(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Sin((15 * 3.1416 / 180) * (6 + Label3.text)), System.Math.Cos((15 * 3.1416 / 180) * (6 + Label3.text)))

        Label35.text = (180 / 3.1416) * System.Math.Atan2(System.Math.Sin(CDbl(TextBox2.Text) * (3.1416 / 180)) * System.Math.Sin((15 * 3.1416 / 180) * (6 - Label3.text)), System.Math.Cos((15 * 3.1416 / 180) * (6 - Label3.text)))
    End Sub

#End Region
  
End Class

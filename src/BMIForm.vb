Public Class BMIForm

    Public bmin As Double
    Public rating As String

    Private Sub BMIForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rating boxes stay hidden until a calculation fills them.
        rateng.Visible = False
        ratmet.Visible = False
        helpme()
    End Sub

    Private Sub clearall_Click(sender As Object, e As EventArgs) Handles clearall.Click
        feet.Clear()
        inches.Clear()
        pounds.Clear()
        BMIeng.Clear()
        rateng.Clear()
        rateng.Visible = False
        meters.Clear()
        kilograms.Clear()
        bmimet.Clear()
        ratmet.Clear()
        ratmet.Visible = False
        rtb1.Clear()
    End Sub

    Private Sub clrfeet_Click(sender As Object, e As EventArgs) Handles clrfeet.Click
        ' Height spans two boxes, so both are cleared together.
        feet.Clear()
        inches.Clear()
    End Sub

    Private Sub clrlbs_Click(sender As Object, e As EventArgs) Handles clrlbs.Click
        pounds.Clear()
    End Sub

    Private Sub clrbmieng_Click(sender As Object, e As EventArgs) Handles clrbmieng.Click
        BMIeng.Clear()
        ' The rating describes the BMI, so it is hidden with it.
        rateng.Clear()
        rateng.Visible = False
    End Sub

    Private Sub clrmeters_Click(sender As Object, e As EventArgs) Handles clrmeters.Click
        meters.Clear()
    End Sub

    Private Sub clearkgs_Click(sender As Object, e As EventArgs) Handles clearkgs.Click
        kilograms.Clear()
    End Sub

    Private Sub clearbmimet_Click(sender As Object, e As EventArgs) Handles clearbmimet.Click
        bmimet.Clear()
        ratmet.Clear()
        ratmet.Visible = False
    End Sub

    ''' <summary>
    ''' Cuts y to two decimals without rounding and leaves the result in rating, not a return value.
    ''' Str adds a leading space for non-negative numbers, so 22.9567 becomes " 22.95". A whole
    ''' number has no "." and passes through unchanged.
    ''' </summary>
    Public Sub places(y)
        ' Truncates number in y to have only 2-decimal places
        Dim putin As String
        putin = Str(y)
        Dim n, m As Integer

        n = Len(putin)

        m = InStr(putin, ".")

        If m > 0 AndAlso n > m + 2 Then
            putin = Mid(putin, 1, m + 2)
        End If
        rating = putin
    End Sub

    Public Sub getrating()

        '   This procedure - After bmin has a value in it from
        '   a calculation or being entered, get the descriptionof their
        '   weight thru the ratings
        '   Received a value in bmin
        '   No return value. - Rating is a global string variable
        '   holding the result.

        rating = "?"
        ' Thresholds are tested from highest to lowest, so the first match wins. Each lower bound
        ' is inclusive: exactly 25 is Overweight. These bounds must match the table in
        ' Ratings_Click.
        If (bmin >= 40) Then
            rating = "Obese, Level 3, high"
            Exit Sub
        End If
        If (bmin >= 35) Then
            rating = "Obese, Level 2, medium"
            Exit Sub
        End If
        If (bmin >= 30) Then
            rating = "Obese, Level 1, low"
            Exit Sub
        End If
        If (bmin >= 25) Then
            rating = "Overweight"
            Exit Sub
        End If
        If (bmin >= 18.5) Then
            rating = "Healthy"
            Exit Sub
        End If
        rating = "Underweight"

    End Sub

    Public Sub warnfull()
        MsgBox("Sorry. One of the three text boxes of Weight, Height and BMI must be clear for the program to know which missing variable to calculate. Twi must be fiixed in")
    End Sub

    Public Sub warnempty()
        MsgBox("Sorry. Two of the three text boxes of Weight, Height and BMI must be filled in for the program to calculate the third.")
    End Sub

    Private Sub poundsfeet()
        ' ENGLISH
        ' THE BMI NUMBER IS NOT AN INPUT
        ' Calculates the bmi number and rating for Height & Weight.
        ' has feet, inches, and lbs.in pounds. entered, but BMI empty
        Dim a As Double
        a = Val(feet.Text)
        a = a * 12.0 + Val(inches.Text)
        a = a * a
        ' 703 converts lb per square inch to kg per square metre. Example: 5 ft 10 in is 70 in,
        ' squared 4900, and 160 lbs * 703 / 4900 = 22.955, shown as 22.95 (Healthy).
        bmin = Val(pounds.Text) * 703 / a
        places(bmin)
        ' Copy the truncated text out before getrating runs, because both use the shared rating
        ' variable and getrating overwrites it.
        BMIeng.Text = Str(rating)
        getrating()
        rateng.Text = rating
        rateng.Visible = True

    End Sub

    Public Sub poundsbmi()
        ' THE Feet AND INCHES ARE NOT INPUTS
        'ENGLISH
        ' Calculates the English feet & inches for pounds(Weight in lbs.)  and BMI number.
        ' has pounds( or weight in lbs.) entered in box, but feet empty

        Dim a As Double
        a = Val(pounds.Text) * 703.0 / Val(BMIeng.Text)
        a = a ^ 0.5
        Dim b As Double = 0
        ' Splits total inches into feet and leftover inches. Example: 160 lbs at BMI 22.955 gives
        ' 4900, whose root is 70, so 5 ft and 10 in.
        Do While (a >= 12 And a < Double.PositiveInfinity)
            b = b + 1
            a = a - 12.0
        Loop
        feet.Text = Str(b)
        ' The rating shown is for the BMI the user entered, not a value worked back from the
        ' result.
        bmin = Val(BMIeng.Text)
        places(a)
        inches.Text = rating
        getrating()
        rateng.Text = rating
        rateng.Visible = True
    End Sub

    Public Sub feetbmi()
        ' THE Weight OR POUNDS ARE NOT INPUTS
        ' ENGLISH
        ' Calculates the Weight and rating for Height & BMI number.
        ' has feet and inches entered and BMI number entered in box but
        ' pounds or weight in lbs. empty

        Dim a As Double
        a = Val(feet.Text)
        a = a * 12.0 + Val(inches.Text)
        a = a * a
        a = a * Val(BMIeng.Text) / 703.0
        bmin = Val(BMIeng.Text)
        places(a)
        pounds.Text = rating
        getrating()
        rateng.Text = rating
        rateng.Visible = True

    End Sub

    Private Sub execeng_Click(sender As Object, e As EventArgs) Handles execeng.Click
        rateng.Visible = False

        '  AT LEAST TWO OF THE PARAMETERS MUST BE ENTERED TO BEGIN.
        If (BMIeng.Text = "" And pounds.Text = "") Or (feet.Text = "" And inches.Text = "" And (BMIeng.Text = "" Or pounds.Text = "")) Then
            warnempty()
            Exit Sub
        End If

        If (BMIeng.Text = "") Then
            poundsfeet()
            Exit Sub
        End If

        If (feet.Text = "") Then
            poundsbmi()
            Exit Sub
        End If

        If (pounds.Text = "") Then
            feetbmi()
            Exit Sub
        End If

        ' Reached only when all three boxes hold text.
        warnfull()

    End Sub

    Private Sub execmet_Click(sender As Object, e As EventArgs) Handles execmet.Click
        ratmet.Visible = False
        '   At LEAST TWO OF THE PARAMETERS MUST BE ENTERED TO BEGIN.
        If (bmimet.Text = "" And kilograms.Text = "") Or (meters.Text = "" And (bmimet.Text = "" Or kilograms.Text = "")) Then
            warnempty()
            Exit Sub
        End If
        ' Calculate BMI
        If (bmimet.Text = "") Then
            meterskg()
            Exit Sub
        End If

        'Calculate Height
        If (meters.Text = "") Then
            kgbmi()
            Exit Sub
        End If
        'Calculate Weight
        If (kilograms.Text = "") Then
            metersbmi()
            Exit Sub
        End If

        warnfull()
    End Sub

    Public Sub meterskg()

        ' Calculates the BMI number and rating for Height & Weight.
        ' has meters(height) and kgs.(weight) entered, but  BMI empty
        Dim a As Double
        a = Val(meters.Text)
        a = a * a
        ' Metric needs no factor. Example: 1.75 m squared is 3.0625, and 70 / 3.0625 = 22.857,
        ' shown as 22.85.
        bmin = Val(kilograms.Text) / a

        places(bmin)
        bmimet.Text = rating

        getrating()
        ratmet.Text = rating
        ratmet.Visible = True
    End Sub

    Public Sub metersbmi()
        ' Weight OR kgs. ARE NOT INPUTS
        ' Calculates the Weight for meters(height) and BMI number.
        ' has meters(height) entered in box and BMI entered
        ' but kgs. box is empty

        Dim a, b, c As Double
        b = Val(meters.Text)
        c = b * b
        bmin = Val(bmimet.Text)
        a = c * bmin
        places(a)
        kilograms.Text = rating
        getrating()
        ratmet.Text = rating
        ratmet.Visible = True

    End Sub

    Public Sub kgbmi()

        ' HEIGHT OR METERS ARE NOT INPUTS.
        ' Calculates the meters(height) for kgs(weight) and BMI number.
        ' has kgs.(weight) entered in box and BMI entered
        ' but meters box is empty
        Dim a As Double
        bmin = Val(bmimet.Text)
        ' Height is the square root of kg / BMI, e.g. 70 / 22.857 = 3.0625, whose root is 1.75.
        a = Val(kilograms.Text) / bmin
        a = a ^ 0.5
        places(a)
        meters.Text = rating
        getrating()
        ratmet.Text = rating
        ratmet.Visible = True

    End Sub
    Private Sub help_Click(sender As Object, e As EventArgs) Handles help.Click
        helpme()
    End Sub
    Public Sub helpme()
        Dim yo As String
        yo = "Help: Choose only one side, English or Metric to work with. Enter any 2 of the 3 items of Height, Weight, BMI Number, click execute, "
        yo += "and the program will solve for the one left blank. 'BMI rating info' button gives the BMI numbers meanings."
        rtb1.Clear()
        rtb1.Text = yo
    End Sub
    Private Sub Ratings_Click(sender As Object, e As EventArgs) Handles Ratings.Click
        Dim rates As String
        rates = "Underweight =    BMI < 18.5                       Obese Level 1 = 30 to <35" & vbCrLf
        rates += "Healthy =    BMI 18.5 to <25                       Obese Level 2 = 35 to <40" & vbCrLf
        rates += "Overweight = BMI 25 to <30                      Obese Level 3 = 40 and above"
        rtb1.Clear()
        rtb1.Text = rates
    End Sub
End Class

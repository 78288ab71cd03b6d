' Drives BMIForm as a user does: fills its boxes, clicks its buttons and reads the boxes back.
Public Class BMIFormTests

    Private Shared Function Started() As BMIForm
        Dim form As New BMIForm()
        ' Show is needed because Button.PerformClick does nothing unless the button can be
        ' selected, and a never-shown form's controls are not visible.
        form.Show()
        Return form
    End Function

    Private Shared Sub Fill(form As Form, ParamArray namesAndTexts() As String)
        ' Reads the arguments as name/text pairs, so 0 and 1 fill one box, and 2 and 3 fill the
        ' next; an odd count makes the last i + 1 run past the end and throw.
        For i = 0 To namesAndTexts.Length - 1 Step 2
            ' The string indexer searches only the form's own Controls collection by Name and
            ' returns Nothing for an unknown name, so a mistyped or nested box fails here with a
            ' null reference.
            form.Controls(namesAndTexts(i)).Text = namesAndTexts(i + 1)
        Next
    End Sub

    Private Shared Sub Click(form As Form, name As String)
        ' Throws InvalidCastException if the named control is not a Button, which keeps a bad name
        ' in InlineData from passing silently.
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsHelpAndHidesRatings()
        ' Using disposes the form at the end of the block, so no test leaves a window open for the
        ' next one.
        Using form = Started()
            Assert.Equal("BMI Calculator", form.Text)
            Assert.StartsWith("Help:", form.Controls("rtb1").Text)
            Assert.False(form.Controls("rateng").Visible)
            Assert.False(form.Controls("ratmet").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Each row names the execute button, the one box left blank, the text expected in it, the
    ''' rating label and its text, then the name/text pairs to fill. Example: 160 lb at 70 in gives
    ''' 160 × 703 / 4900 = 22.955, shown as " 22.95", so digits are cut rather than rounded.
    ''' </summary>
    <Theory>
    <InlineData("execeng", "BMIeng", " 22.95", "rateng", "Healthy", "feet", "5", "inches", "10", "pounds", "160")>
    <InlineData("execeng", "pounds", " 159.96", "rateng", "Healthy", "feet", "5", "inches", "10", "BMIeng", "22.95")>
    <InlineData("execmet", "bmimet", " 22.85", "ratmet", "Healthy", "meters", "1.75", "kilograms", "70")>
    <InlineData("execmet", "meters", " 1.75", "ratmet", "Healthy", "kilograms", "70", "bmimet", "22.857")>
    <InlineData("execmet", "kilograms", " 79.62", "ratmet", "Overweight", "meters", "1.75", "bmimet", "26")>
    Public Sub ExecuteSolvesTheBlankBox(execute As String, solved As String, expected As String,
                                        rating As String, ratingText As String, ParamArray namesAndTexts() As String)
        Using form = Started()
            Fill(form, namesAndTexts)
            Click(form, execute)
            Assert.Equal(expected, form.Controls(solved).Text)
            Assert.True(form.Controls(rating).Visible)
            Assert.Equal(ratingText, form.Controls(rating).Text)
        End Using
    End Sub

    ' 162 lbs at BMI 21.96875 is exactly 72 inches: 6 ft 0 in, not 5 ft 12 in. BMI 0 gives an
    ' endless height, as on the metric side, and must not hang the split into feet.
    <Theory>
    <InlineData("160", "22.955", " 5", " 10.00", "Healthy")>
    <InlineData("162", "21.96875", " 6", " 0", "Healthy")>
    <InlineData("160", "0", " 0", " Infinity", "Underweight")>
    Public Sub EnglishSolvesFeetAndInches(pounds As String, bmi As String, feet As String, inches As String, rating As String)
        Using form = Started()
            Fill(form, "pounds", pounds, "BMIeng", bmi)
            Click(form, "execeng")
            Assert.Equal(feet, form.Controls("feet").Text)
            Assert.Equal(inches, form.Controls("inches").Text)
            Assert.Equal(rating, form.Controls("rateng").Text)
        End Using
    End Sub

    ' Every box filled leaves nothing to solve; one box filled leaves too little.
    <Theory>
    <InlineData("execeng", "rateng", "feet", "1", "inches", "1", "pounds", "1", "BMIeng", "1")>
    <InlineData("execmet", "ratmet", "meters", "1", "kilograms", "1", "bmimet", "1")>
    <InlineData("execeng", "rateng", "feet", "", "inches", "", "pounds", "160", "BMIeng", "")>
    <InlineData("execmet", "ratmet", "meters", "", "kilograms", "70", "bmimet", "")>
    Public Sub ExecuteWithoutOneBlankBoxOfTwoFilledWarnsAndComputesNothing(execute As String, rating As String, ParamArray namesAndTexts() As String)
        Using form = Started()
            Fill(form, namesAndTexts)
            Dim warned = False
            ' The warning is modal, so Click does not return until it closes. This timer ticks on
            ' the UI thread inside that modal loop and closes every open form other than the one
            ' under test.
            Using closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick,
                    Sub()
                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                            If open IsNot form Then
                                warned = True
                                open.Close()
                            End If
                        Next
                    End Sub
                closer.Start()
                Click(form, execute)
            End Using
            Assert.True(warned)
            ' Every filled box must still hold the exact text it was given, which shows the
            ' rejected click computed nothing.
            For i = 0 To namesAndTexts.Length - 1 Step 2
                Assert.Equal(namesAndTexts(i + 1), form.Controls(namesAndTexts(i)).Text)
            Next
            Assert.False(form.Controls(rating).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonsClearTheirOwnBoxes()
        Using form = Started()
            Dim all = {"feet", "inches", "pounds", "BMIeng", "meters", "kilograms", "bmimet"}
            Dim clears = {({"clrfeet", "feet", "inches"}), ({"clrlbs", "pounds"}), ({"clrbmieng", "BMIeng", "rateng"}),
                          ({"clrmeters", "meters"}), ({"clearkgs", "kilograms"}), ({"clearbmimet", "bmimet", "ratmet"})}
            ' Each entry lists a clear button first, then the only boxes and labels that button
            ' may empty.
            For Each clear In clears
                ' The bmi boxes are filled with "" so that both execute clicks have a blank to
                ' solve and show both rating labels before each clear.
                Fill(form, "feet", "5", "inches", "10", "pounds", "160", "BMIeng", "", "meters", "1.75", "kilograms", "70", "bmimet", "")
                Click(form, "execeng")
                Click(form, "execmet")
                Click(form, clear(0))
                ' A name counts as cleared only if it appears in the button's own list, so a clear
                ' that also empties a neighbouring box fails.
                For Each name In all.Concat({"rateng", "ratmet"})
                    Assert.Equal(clear.Contains(name), form.Controls(name).Text = "")
                Next
                Assert.Equal(Not clear.Contains("rateng"), form.Controls("rateng").Visible)
                Assert.Equal(Not clear.Contains("ratmet"), form.Controls("ratmet").Visible)
            Next
            ' Unlike the single clear buttons, clearall also empties the help box rtb1.
            Click(form, "clearall")
            Assert.All(all.Concat({"rateng", "ratmet", "rtb1"}), Sub(name) Assert.Equal("", form.Controls(name).Text))
            Assert.False(form.Controls("rateng").Visible)
            Assert.False(form.Controls("ratmet").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAndRatingInfoFillTheBottomBox()
        Using form = Started()
            Click(form, "Ratings")
            Assert.StartsWith("Underweight =    BMI < 18.5", form.Controls("rtb1").Text)
            Click(form, "help")
            Assert.StartsWith("Help:", form.Controls("rtb1").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(18.49, "Underweight")>
    <InlineData(18.5, "Healthy")>
    <InlineData(24.99, "Healthy")>
    <InlineData(25, "Overweight")>
    <InlineData(29.99, "Overweight")>
    <InlineData(30, "Obese, Level 1, low")>
    <InlineData(34.99, "Obese, Level 1, low")>
    <InlineData(35, "Obese, Level 2, medium")>
    <InlineData(39.99, "Obese, Level 2, medium")>
    <InlineData(40, "Obese, Level 3, high")>
    Public Sub GetratingLowerBoundsAreInclusive(bmi As Double, expected As String)
        ' The form is never shown here, because getrating is called directly with no button click.
        Using form As New BMIForm()
            ' Each row sets bmin to a band's lower bound or just below it, so 18.5, 25, 30, 35 and
            ' 40 must fall into the higher band.
            form.bmin = bmi
            form.getrating()
            Assert.Equal(expected, form.rating)
        End Using
    End Sub

    <Theory>
    <InlineData(22.9597, " 22.95")>
    <InlineData(7.0, " 7")>
    <InlineData(1.5, " 1.5")>
    Public Sub PlacesCutsToTwoDecimals(value As Double, expected As String)
        Using form As New BMIForm()
            ' The text that places produces is read back from the rating field. The 22.9597 row
            ' expects a cut rather than rounding, and the 7.0 row expects no trailing zeros.
            form.places(value)
            Assert.Equal(expected, form.rating)
        End Using
    End Sub
End Class

''' <summary>
''' Drives the real form as a user would: picks the radio buttons, types the boxes, sets the
''' exercise level and clicks Calculate, then reads the figure (Label3) and the warnings.
''' </summary>
Public Class CalorieRequirementTests
    ''' <summary>
    ''' Every warning label is compared against this exact text, so a change in wording on the form
    ''' breaks the test.
    ''' </summary>
    Private Const Warning As String = "You have entered unacceptable value"

    ''' <summary>
    ''' The True argument searches nested containers too, and the first match is taken, so a renamed
    ''' or missing control makes this throw instead of returning Nothing.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Press(form As Form)
        CType(Find(form, "Calculate"), Button).PerformClick()
    End Sub

    ' PerformClick does nothing on a form that is not shown.
    Private Shared Function Shown() As CalorieRequirement
        Dim form As New CalorieRequirement()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Order matters: the unit buttons and the three boxes are set, then the exercise level, and
    ''' only then is Calculate clicked. Every call therefore leaves a freshly computed figure or
    ''' warning. When the level is omitted it stays at the basal rate.
    ''' </summary>
    Private Shared Sub Fill(form As Form, sex As String, weightUnit As String, heightUnit As String, age As String, weight As String, height As String, Optional level As String = "Basal Metabolic Rate")
        ' Checking a button in a group unchecks its partner, so one call is enough to choose sex,
        ' weight unit and height unit.
        For Each name In {sex, weightUnit, heightUnit}
            CType(Find(form, name), RadioButton).Checked = True
        Next
        Find(form, "TextBox1").Text = age
        Find(form, "TextBox2").Text = weight
        Find(form, "TextBox3").Text = height
        ' The level is chosen by its displayed text, so each level string in the test data must
        ' match an entry on the form exactly.
        Find(form, "Choose").Text = level
        Press(form)
    End Sub

    ' RadioButton1 kilograms, RadioButton2 pounds, RadioButton3 CMs, RadioButton4 inches.
    ' Male 70 kg 175 cm and 154 lb 69 in: 700 + 1093.75 or 1095.375 - 150 + 5.
    ' Female 60 kg 165 cm and 132 lb 65 in: 600 + 1031.25 or 1031.875 - 150 - 161.
    <Theory>
    <InlineData("Male", "RadioButton1", "RadioButton3", "70", "175", "Basal Metabolic Rate", "1648.75")>
    <InlineData("Male", "RadioButton1", "RadioButton3", "70", "175", "Office Work / House Work / No exercise / little exercise", "1978.5")>
    <InlineData("Male", "RadioButton1", "RadioButton3", "70", "175", "Once-three times / week", "2143.375")>
    <InlineData("Male", "RadioButton1", "RadioButton3", "70", "175", "Five times / week", "2473.125")>
    <InlineData("Male", "RadioButton1", "RadioButton3", "70", "175", "Daily", "2802.875")>
    <InlineData("Female", "RadioButton1", "RadioButton3", "60", "165", "Basal Metabolic Rate", "1320.25")>
    <InlineData("Female", "RadioButton1", "RadioButton3", "60", "165", "Office Work / House Work / No exercise / little exercise", "1584.3")>
    <InlineData("Female", "RadioButton1", "RadioButton3", "60", "165", "Once-three times / week", "1716.325")>
    <InlineData("Female", "RadioButton1", "RadioButton3", "60", "165", "Five times / week", "1980.375")>
    <InlineData("Female", "RadioButton1", "RadioButton3", "60", "165", "Daily", "2244.425")>
    <InlineData("Male", "RadioButton2", "RadioButton4", "154", "69", "Basal Metabolic Rate", "1650.375")>
    <InlineData("Male", "RadioButton2", "RadioButton4", "154", "69", "Office Work / House Work / No exercise / little exercise", "1980.45")>
    <InlineData("Male", "RadioButton2", "RadioButton4", "154", "69", "Once-three times / week", "2145.4875")>
    <InlineData("Male", "RadioButton2", "RadioButton4", "154", "69", "Five times / week", "2475.5625")>
    <InlineData("Male", "RadioButton2", "RadioButton4", "154", "69", "Daily", "2805.6375")>
    <InlineData("Female", "RadioButton2", "RadioButton4", "132", "65", "Basal Metabolic Rate", "1320.875")>
    <InlineData("Female", "RadioButton2", "RadioButton4", "132", "65", "Office Work / House Work / No exercise / little exercise", "1585.05")>
    <InlineData("Female", "RadioButton2", "RadioButton4", "132", "65", "Once-three times / week", "1717.1375")>
    <InlineData("Female", "RadioButton2", "RadioButton4", "132", "65", "Five times / week", "1981.3125")>
    <InlineData("Female", "RadioButton2", "RadioButton4", "132", "65", "Daily", "2245.4875")>
    Public Sub CalculateShowsTheFigureForEachSexUnitPairAndLevel(sex As String, weightUnit As String, heightUnit As String, weight As String, height As String, level As String, expected As String)
        ' Age is always 30, which gives the 150 in the header comment. Each level multiplies the
        ' basal figure by 1.2, 1.3, 1.5 or 1.7. For example, 1648.75 × 1.2 = 1978.5 and 1320.25 ×
        ' 1.7 = 2244.425.
        Using form = Shown()
            Fill(form, sex, weightUnit, heightUnit, "30", weight, height, level)
            ' The expected figure is compared as text, so the form must print no trailing zeros or
            ' grouping, for example 1584.3 rather than 1584.30.
            Assert.Equal(expected, Find(form, "Label3").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("TextBox1", "label6")>
    <InlineData("TextBox2", "Label7")>
    <InlineData("TextBox3", "Label8")>
    Public Sub NegativeOrEmptyValueWarnsEmptiesItsBoxAndClearsTheFigureUntilAValidClick(box As String, label As String)
        Using form = Shown()
            Fill(form, "Male", "RadioButton1", "RadioButton3", "30", "70", "175")
            ' The other boxes keep their valid values, so only the warning label paired with this
            ' box should change.
            Find(form, box).Text = "-1"
            Press(form)
            Assert.Equal(Warning, Find(form, label).Text)
            Assert.Equal("", Find(form, box).Text)
            Assert.Equal("", Find(form, "Label3").Text)

            ' The emptied box is not numeric: a second click warns again.
            Press(form)
            Assert.Equal(Warning, Find(form, label).Text)

            ' A fully valid refill must empty the warning and bring back the 1648.75 basal figure.
            ' A warning left over from an earlier click must not persist.
            Fill(form, "Male", "RadioButton1", "RadioButton3", "30", "70", "175")
            Assert.Equal("", Find(form, label).Text)
            Assert.Equal("1648.75", Find(form, "Label3").Text)
        End Using
    End Sub

    ''' <summary>
    ''' The upper limits are 150 for age, 500 kg or 1500 lb for weight, and 300 cm or 120 inches for
    ''' height. The start values of 100 and 60 lie inside both unit pairs.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton1", "RadioButton3", "TextBox1", 150, "label6")>
    <InlineData("RadioButton1", "RadioButton3", "TextBox2", 500, "Label7")>
    <InlineData("RadioButton2", "RadioButton4", "TextBox2", 1500, "Label7")>
    <InlineData("RadioButton1", "RadioButton3", "TextBox3", 300, "Label8")>
    <InlineData("RadioButton2", "RadioButton4", "TextBox3", 120, "Label8")>
    Public Sub ValueAtItsUpperLimitIsKeptAndOverItWarnsEmptiesItsBoxAndClearsTheFigure(weightUnit As String, heightUnit As String, box As String, limit As Integer, label As String)
        Using form = Shown()
            Fill(form, "Male", weightUnit, heightUnit, "30", "100", "60")
            ' The Integer is converted to text on assignment, and limit + 1 below is summed before
            ' conversion, so 500 becomes 501.
            Find(form, box).Text = limit
            Press(form)
            ' The limit itself must be accepted: no warning appears and a figure is shown.
            Assert.Equal("", Find(form, label).Text)
            Assert.NotEqual("", Find(form, "Label3").Text)

            Find(form, box).Text = limit + 1
            Press(form)
            Assert.Equal(Warning, Find(form, label).Text)
            Assert.Equal("", Find(form, box).Text)
            Assert.Equal("", Find(form, "Label3").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row starts with a matching pair (kg with cm, or lb with inches) and then swaps only the
    ''' height unit. This yields kg with inches or lb with cm.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton1", "RadioButton3", "RadioButton4")>
    <InlineData("RadioButton2", "RadioButton4", "RadioButton3")>
    Public Sub MixedUnitsClearAnEarlierFigure(weightUnit As String, heightUnit As String, otherHeightUnit As String)
        Using form = Shown()
            Fill(form, "Male", weightUnit, heightUnit, "30", "100", "60")
            ' A figure must exist first, so the check below proves the click clears it rather than
            ' merely never setting it.
            Assert.NotEqual("", Find(form, "Label3").Text)
            CType(Find(form, otherHeightUnit), RadioButton).Checked = True
            Press(form)
            Assert.Equal("", Find(form, "Label3").Text)
        End Using
    End Sub
End Class

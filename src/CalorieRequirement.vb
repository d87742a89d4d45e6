''' <summary>
''' Computes a daily calorie figure from the age, weight and height typed into three text boxes when
''' Calculate is clicked, and shows it in Label3. The handler first reads the boxes into the three
''' string fields. It then tries twenty fixed combinations of sex, a pair of unit radio buttons and
''' the activity text in Choose, and each combination that matches writes the figure. Afterwards a
''' run of checks sets or clears a warning for each field in label6, Label7 and Label8, and empties
''' any box that holds a rejected value. The same checks blank Label3 when any value is out of range
''' or the unit buttons are mixed. Because the figure is written before these checks, they can only
''' remove it.
''' </summary>
Public Class CalorieRequirement
    ''' <summary>
    ''' These stay as raw text. Each comparison and formula below converts them to Double at run
    ''' time, so Calculate_Click takes text that isn't numeric, such as an empty box, as -1.
    ''' </summary>
    Dim ageValue As String
    Dim weightValue As String
    Dim heightValue As String

    ''' <summary>
    ''' Each click reassigns all three fields before reading them, so nothing carries over in them
    ''' between clicks. What does persist is the text already in the labels, which is why later
    ''' steps both set and clear it.
    ''' </summary>
    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click

        ' Empty or non-numeric text gets the same warning as a negative value.
        ageValue = If(IsNumeric(TextBox1.Text), TextBox1.Text, "-1")
        weightValue = If(IsNumeric(TextBox2.Text), TextBox2.Text, "-1")
        heightValue = If(IsNumeric(TextBox3.Text), TextBox3.Text, "-1")

        ' Male with RadioButton1 and RadioButton3 uses 10 per unit of weight, plus 6.25 per unit
        ' of height, minus 5 per year of age, plus 5, then scales that by the activity factor. For
        ' weight 70, height 175 and age 30 the base is 700 + 1093.75 - 150 + 5 = 1648.75, and
        ' Daily shows 1.7 times that, 2802.875. Choose.Text is matched as literal text, so an item
        ' renamed in the list must be renamed in every block too.
        If Male.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Basal Metabolic Rate" Then
            Label3.Text = 1 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Office Work / House Work / No exercise / little exercise" Then
            Label3.Text = 1.2 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Once-three times / week" Then
            Label3.Text = 1.3 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Five times / week" Then
            Label3.Text = 1.5 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Daily" Then
            Label3.Text = 1.7 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) + 5)
        End If

        ' Female rows differ only in the constant: -161 in place of +5, so the same 70, 175 and 30
        ' give 1482.75 at factor 1.
        If Female.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Basal Metabolic Rate" Then
            Label3.Text = 1 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Office Work / House Work / No exercise / little exercise" Then
            Label3.Text = 1.2 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Once-three times / week" Then
            Label3.Text = 1.3 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Five times / week" Then
            Label3.Text = 1.5 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton1.Checked = True AndAlso RadioButton3.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Daily" Then
            Label3.Text = 1.7 * ((10 * weightValue) + (6.25 * heightValue) - (5 * ageValue) - 161)
        End If


        ' RadioButton2 with RadioButton4 uses the same formula with coefficients 10 / 2.2 =
        ' 4.545454545454546 and 6.25 × 2.54 = 15.875, which equals dividing the weight by 2.2 and
        ' multiplying the height by 2.54 first. For a male with weight 154, height 70 and age 30
        ' the base is 700 + 1111.25 - 150 + 5 = 1666.25.
        If Male.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Basal Metabolic Rate" Then
            Label3.Text = 1 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Office Work / House Work / No exercise / little exercise" Then
            Label3.Text = 1.2 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Once-three times / week" Then
            Label3.Text = 1.3 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Five times / week" Then
            Label3.Text = 1.5 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) + 5)
        End If
        If Male.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Daily" Then
            Label3.Text = 1.7 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) + 5)
        End If

        If Female.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Basal Metabolic Rate" Then
            Label3.Text = 1 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Office Work / House Work / No exercise / little exercise" Then
            Label3.Text = 1.2 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Once-three times / week" Then
            Label3.Text = 1.3 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Five times / week" Then
            Label3.Text = 1.5 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) - 161)
        End If
        If Female.Checked = True AndAlso RadioButton2.Checked = True AndAlso RadioButton4.Checked = True AndAlso ageValue > 0 AndAlso weightValue > 0 AndAlso heightValue > 0 AndAlso Choose.Text = "Daily" Then
            Label3.Text = 1.7 * ((4.545454545454546 * weightValue) + (15.875 * heightValue) - (5 * ageValue) - 161)
        End If
        '************************
        If weightValue < 0 Then
            Label7.Text = "You have entered unacceptable value"
            TextBox2.Text = ""
        End If
        If heightValue < 0 Then
            Label8.Text = "You have entered unacceptable value"
            TextBox3.Text = ""
        End If

        If ageValue < 0 Then
            label6.Text = "You have entered unacceptable value"
            TextBox1.Text = ""
        End If
        ' A value of 0 neither sets nor clears a warning, so an older warning stays. It also skips
        ' every formula, and the figure is cleared below.
        If ageValue > 0 Then
            label6.Text = ""
        End If
        If weightValue > 0 Then
            Label7.Text = ""
        End If
        If heightValue > 0 Then
            Label8.Text = ""
        End If
        ' A value at or below zero means no formula ran on this click, so these steps clear any
        ' figure left from an earlier click.
        If ageValue <= 0 Then
            Label3.Text = ""
        End If
        If weightValue <= 0 Then
            Label3.Text = ""
        End If
        If heightValue <= 0 Then
            Label3.Text = ""
        End If

        ' Mixed unit pairs match none of the twenty blocks either, so they would also leave an
        ' earlier figure on screen. They get no warning, only a blank result.
        If RadioButton1.Checked = True AndAlso RadioButton4.Checked = True Then
            Label3.Text = ""
        End If
        If RadioButton2.Checked = True AndAlso RadioButton3.Checked = True Then
            Label3.Text = ""
        End If

        ' The range checks come after the warnings were cleared for positive values; placed
        ' before, the > 0 steps would erase the warnings set here. The comparison is strict, so
        ' age 150 is accepted and 150.5 is rejected, and the figure already written is blanked.
        If ageValue > 150 Then
            label6.Text = "You have entered unacceptable value"
            TextBox1.Text = ""
            Label3.Text = ""
        End If

        ' The weight ceiling depends only on which weight button is checked, 500 with RadioButton1
        ' and 1500 with RadioButton2, whichever height button is set.
        If RadioButton1.Checked = True AndAlso weightValue > 500 Then
            Label7.Text = "You have entered unacceptable value"
            TextBox2.Text = ""
            Label3.Text = ""
        End If

        If RadioButton2.Checked = True AndAlso weightValue > 1500 Then
            Label7.Text = "You have entered unacceptable value"
            TextBox2.Text = ""
            Label3.Text = ""
        End If

        ' Height ceilings follow the same pattern: 300 with RadioButton3 and 120 with
        ' RadioButton4.
        If RadioButton3.Checked = True AndAlso heightValue > 300 Then
            TextBox3.Text = ""
            Label3.Text = ""
            Label8.Text = "You have entered unacceptable value"
        End If
        If RadioButton4.Checked = True AndAlso heightValue > 120 Then
            Label8.Text = "You have entered unacceptable value"
            TextBox3.Text = ""
            Label3.Text = ""
        End If

    End Sub
End Class

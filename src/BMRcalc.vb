''' <summary>
''' Windows form that estimates daily calorie needs from weight, height, age, sex, activity level
''' and unit system, and opens a web address when its link or panel is clicked. The radio-button
''' handlers store each choice in the Tag of its group box. btnCalc_Click later reads those Tags, so
''' a choice affects the result only through the Tag value last written. Each handler writes its Tag
''' without testing Checked, so a Tag holds whatever the most recently raised event set.
''' </summary>
Public Class BMRcalc

    ''' <summary>
    ''' Hands the string to the shell, which opens it with the system's default handler.
    ''' </summary>
    Private Sub BrowseTo(ByVal s As String)
        System.Diagnostics.Process.Start(s)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        BrowseTo(e.Link.LinkData.ToString())
    End Sub

    Private Sub BMRcalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the first 24 characters of the label's text a link and stores the address as
        ' LinkData, which LinkLabel1_LinkClicked reads back.
        LinkLabel1.Links.Add(0, 24, "www.healthy-eating.example")
    End Sub

    Private Sub Panel1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseClick
        BrowseTo("www.healthy-eating.example")
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        gbSex.Tag = "M"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        gbSex.Tag = "F"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        gbActivity.Tag = 0
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        gbActivity.Tag = 1
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        gbActivity.Tag = 2
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        gbActivity.Tag = 3
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        gbActivity.Tag = 4
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        gbUnits.Tag = "M"
        ' Only the captions change here; values already typed are converted only when btnCalc is
        ' clicked.
        lblWUnit.Text = "Kg"
        lblHUnit.Text = "Cm"
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        gbUnits.Tag = "U"
        lblWUnit.Text = "Lbs"
        lblHUnit.Text = "Inch"
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Text that fails to convert, empty text included, clears the results and asks for numbers.
        On Error Resume Next
        Dim Weight As Double = txtWeight.Text
        Dim Height As Double = txtHeight.Text
        Dim Age As Integer = txtAge.Text
        If Err.Number <> 0 Then
            txtBMR.Text = ""
            txtWeightLoss.Text = ""
            txtWeightGain.Text = ""
            System.Windows.Forms.MessageBox.Show("Enter numbers for weight, height and age.", Me.Text)
            Exit Sub
        End If

        ' Converts US input to metric: pounds divided by 2.20462262 give kg, and inches times 2.54
        ' give cm. For example, 154 lbs becomes about 69.85 kg.
        If gbUnits.Tag = "U" Then
            Weight = Weight / 2.20462262
            Height = Height * 2.54
        End If

        Dim TDEE As Integer

        ' Any Tag other than "F" uses the male coefficients. For example, a 70 kg, 175 cm,
        ' 30-year-old male gives 66 + 959 + 875 - 204 = 1696.
        If gbSex.Tag = "F" Then
            TDEE = 655 + (9.6 * Weight) + (1.8 * Height) - (4.7 * Age)
        Else
            TDEE = 66 + (13.7 * Weight) + (5 * Height) - (6.8 * Age)
        End If

        ' A Tag outside 0–4 falls to Case Else and gets the sedentary 1.2 factor. Each product is
        ' rounded back into the Integer, so 1696 × 1.55 = 2628.8 becomes 2629.
        Select Case gbActivity.Tag
            Case 0
                TDEE = TDEE * 1.2        'Sedentary
            Case 1
                TDEE = TDEE * 1.375      'Lightly Active
            Case 2
                TDEE = TDEE * 1.55        'Moderately Active
            Case 3
                TDEE = TDEE * 1.725      'Very Active
            Case 4
                TDEE = TDEE * 1.9        'Extremely Active
            Case Else
                TDEE = TDEE * 1.2        'Sedentary
        End Select
        Dim WeightLoss, WeightGain As Integer

        ' These results are also rounded to Integer. For a TDEE of 2629, WeightLoss is 2234.65,
        ' which becomes 2235, and WeightGain is 3154.8, which becomes 3155.
        WeightLoss = TDEE * 0.85
        WeightGain = TDEE * 1.2

        txtBMR.Text = TDEE
        txtWeightLoss.Text = WeightLoss
        txtWeightGain.Text = WeightGain
    End Sub

End Class

''' <summary>
''' Computes a body mass index from a weight and a height and sorts it into a category, either in
''' metric form or with the 703 imperial factor. Each function stores the rounded index in res, and
''' a label and display colour in sres and color. It then returns an empty string, so callers read
''' these module fields after the call.
''' </summary>
Module rekenfunctie

    Public res As Double, sres As String
    Public color As Color
    Public Function metricCalc(ByVal w As Double, ByVal h As Double) As String
        Dim result As Double
        If IsNumeric(w) And IsNumeric(h) Then
            ' For example, w = 70 and h = 1.75 give 70 / 3.0625 ≈ 22.86.
            result = w / Math.Pow(h, 2)
            res = Math.Round(result, 2)
        Else
            MessageBox.Show("Input is not numeric!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            w = 0
            h = 0
        End If
        ' Bands compare the rounded value, so 24.996 becomes 25.00 and counts as Overweight rather
        ' than Normal.
        If Math.Round(result, 2) < 18.5 Then
            sres = "Underweight"
            color = System.Drawing.Color.Red
        ElseIf Math.Round(result, 2) >= 18.5 And Math.Round(result, 2) < 25 Then
            sres = "Normal"
            color = System.Drawing.Color.Green
        ElseIf Math.Round(result, 2) >= 25 And Math.Round(result, 2) < 30 Then
            sres = "Overweight"
            color = System.Drawing.Color.Yellow
        Else
            sres = "Obese"
            color = System.Drawing.Color.Red
        End If
        ' The outcome lives only in res, sres and color.
        Return ""
    End Function

    Public Function ImperCalc(ByVal w As Double, ByVal h As Double) As String
        Dim result As Double
        If IsNumeric(w) And IsNumeric(h) Then
            ' For example, w = 150 and h = 65 give 150 * 703 / 4225 ≈ 24.96, which is Normal.
            result = w * 703 / Math.Pow(h, 2)
            res = Math.Round(result, 2)
        Else
            MessageBox.Show("Input is not numeric!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            w = 0
            h = 0
        End If
        If Math.Round(result, 2) < 18.5 Then
            sres = "Underweight"
            color = System.Drawing.Color.Red
        ElseIf Math.Round(result, 2) >= 18.5 And Math.Round(result, 2) < 25 Then
            sres = "Normal"
            color = System.Drawing.Color.Green
        ElseIf Math.Round(result, 2) >= 25 And Math.Round(result, 2) < 30 Then
            sres = "Overweight"
            color = System.Drawing.Color.Yellow
        Else
            sres = "Obese"
            color = System.Drawing.Color.Red
        End If
        Return ""
    End Function

End Module

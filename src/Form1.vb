''' <summary>
''' Computes shape measurements from the form's text boxes: rectangle area and perimeter, triangle
''' area, circle area and circumference, and trapezoid area. Each Click handler passes box text
''' straight to a Get function, whose Decimal parameters perform the conversion. The result is
''' written back as text, and an InvalidCastException becomes a message box. Nothing is shared
''' between shapes except the form's controls.
''' </summary>
Public Class Form1
    Private Sub RectCalculate_Click(sender As Object, e As EventArgs) Handles RectCalculate.Click
        ' Text converts to Decimal implicitly; blank or non-numeric input throws
        ' InvalidCastException, shown as a message, and "2.5" stays 2.5.
        Try
            ' Both calls convert the same two boxes, so a bad entry fails on this first call and
            ' leaves both result boxes unchanged.
            RectAreaText.Text = GetRectArea(RectLengthText.Text, RectWidthText.Text)
            RectPeriText.Text = GetRectPeri(RectLengthText.Text, RectWidthText.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each box.")
        End Try

    End Sub

    Function GetRectArea(length As Decimal, width As Decimal) As Decimal
        Return length * width
    End Function
    Function GetRectPeri(length As Decimal, width As Decimal) As Decimal
        ' Length 3 and width 4 give 6 + 8 = 14.
        Return 2 * length + 2 * width
    End Function

    Private Sub TriCalculate_Click(sender As Object, e As EventArgs) Handles TriCalculate.Click
        Try
            TriAreaText.Text = GetTriArea(TriBaseText.Text, TriHeightText.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each box.")
        End Try
    End Sub

    Function GetTriArea(base As Decimal, height As Decimal) As Decimal
        ' 0.5 makes this Double arithmetic: base 3, height 5 gives 7.5.
        Return 0.5 * base * height
    End Function

    Private Sub CircCalculate_Click(sender As Object, e As EventArgs) Handles CircCalculate.Click
        Try
            ' Math.PI is Double, so both results are narrowed back to Decimal on return; radius 1
            ' gives about 3.14159 and 6.28318.
            CircAreaText.Text = GetCircArea(CircRadiusText.Text)
            CircCircText.Text = GetCircCirc(CircRadiusText.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each box.")
        End Try
    End Sub

    Function GetCircArea(radius As Decimal) As Decimal
        Return Math.PI * (radius * radius)
    End Function
    Function GetCircCirc(radius As Decimal) As Decimal
        Return 2 * Math.PI * radius
    End Function

    Private Sub TrapCalculate_Click(sender As Object, e As EventArgs) Handles TrapCalculate.Click
        Try
            TrapAreaText.Text = GetTrapArea(TrapB1Text.Text, TrapB2Text.Text, TrapHeightText.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Enter a number in each box.")
        End Try
    End Sub

    Function GetTrapArea(a As Decimal, b As Decimal, h As Decimal) As Decimal
        ' / keeps the half of an odd sum: (3 + 4) / 2 * 5 = 17.5.
        Return (a + b) / 2 * h
    End Function

End Class

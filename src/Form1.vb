Public Class Form1
    Private Sub RectCalculate_Click(sender As Object, e As EventArgs) Handles RectCalculate.Click
        ' Text converts to Integer implicitly; blank or non-numeric input throws
        ' InvalidCastException, and "2.5" rounds to 2.
        RectAreaText.Text = GetRectArea(RectLengthText.Text, RectWidthText.Text)
        RectPeriText.Text = GetRectPeri(RectLengthText.Text, RectWidthText.Text)

    End Sub

    Function GetRectArea(length As Integer, width As Integer) As Integer
        ' Integer product; above 2,147,483,647 it throws OverflowException.
        Return CInt(length * width)
    End Function
    Function GetRectPeri(length As Integer, width As Integer) As Integer
        Return CInt(2 * length + 2 * width)
    End Function

    Private Sub TriCalculate_Click(sender As Object, e As EventArgs) Handles TriCalculate.Click
        TriAreaText.Text = GetTriArea(TriBaseText.Text, TriHeightText.Text)
    End Sub

    Function GetTriArea(base As Integer, height As Integer) As Decimal
        ' 0.5 makes this Double arithmetic: base 3, height 5 gives 7.5.
        Dim area As Decimal = 0.5 * base * height
        Return area
    End Function

    Private Sub CircCalcText_Click(sender As Object, e As EventArgs) Handles CircCalcText.Click
        CircAreaText.Text = GetCircArea(CircRadiusText.Text)
        CircCircText.Text = GetCircCirc(CircRadiusText.Text)
    End Sub

    Function GetCircArea(radius As Integer) As Decimal
        Dim area As Decimal = Math.PI * (radius * radius)
        Return area
    End Function
    Function GetCircCirc(radius As Integer) As Decimal
        Dim circum As Decimal = 2 * Math.PI * radius
        Return circum
    End Function

    Private Sub TrapCalculate_Click(sender As Object, e As EventArgs) Handles TrapCalculate.Click
        TrapAreaText.Text = GetTrapArea(TrapB1Text.Text, TrapB2Text.Text, TrapHeightText.Text)
    End Sub

    Function GetTrapArea(a As Integer, b As Integer, h As Integer) As Decimal
        ' / divides as Double, so an odd sum keeps its half: (3 + 4) / 2 * 5 = 17.5.
        Dim area As Decimal = (a + b) / 2 * h
        Return area
    End Function

End Class

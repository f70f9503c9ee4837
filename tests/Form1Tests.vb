Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New ShapeCalculator.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Function Box(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Press(button As String)
        CType(Box(button), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsForm1WithFourBoxes()
        Dim boxes As String() = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim main = Application.OpenForms.OfType(Of ShapeCalculator.Form1)().First(Function(f) f IsNot form)
                     boxes = main.Controls.OfType(Of GroupBox)().Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray()
                     main.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        GetType(ShapeCalculator.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal({"Circle", "Rectangle", "Trapezoid", "Triangle"}, boxes)
    End Sub

    <Fact>
    Public Sub RectangleGivesAreaAndPerimeter()
        Box("RectLengthText").Text = "3"
        Box("RectWidthText").Text = "4"
        Press("RectCalculate")
        Assert.Equal("12", Box("RectAreaText").Text)
        Assert.Equal("14", Box("RectPeriText").Text)
    End Sub

    <Fact>
    Public Sub TriangleKeepsTheHalf()
        Box("TriBaseText").Text = "3"
        Box("TriHeightText").Text = "5"
        Press("TriCalculate")
        Assert.Equal("7.5", Box("TriAreaText").Text)
    End Sub

    <Fact>
    Public Sub CircleGivesAreaAndCircumference()
        Box("CircRadiusText").Text = "3"
        Press("CircCalcText")
        Assert.Equal(CDec(Math.PI * 9).ToString(), Box("CircAreaText").Text)
        Assert.Equal(CDec(2 * Math.PI * 3).ToString(), Box("CircCircText").Text)
    End Sub

    <Fact>
    Public Sub TrapezoidKeepsTheHalf()
        Box("TrapB1Text").Text = "3"
        Box("TrapB2Text").Text = "4"
        Box("TrapHeightText").Text = "5"
        Press("TrapCalculate")
        Assert.Equal("17.5", Box("TrapAreaText").Text)
    End Sub

    <Fact>
    Public Sub InputConvertsAsTheCommentsSay()
        Box("RectWidthText").Text = "4"
        Assert.Throws(Of InvalidCastException)(Sub() Press("RectCalculate"))
        Box("RectLengthText").Text = "2.5"
        Press("RectCalculate")
        Assert.Equal("8", Box("RectAreaText").Text)
        Assert.Throws(Of OverflowException)(Function() form.GetRectArea(50000, 50000))
    End Sub
End Class

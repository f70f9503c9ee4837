Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly constructed
    ''' Form1 and no box text carries over between tests.
    ''' </summary>
    Private ReadOnly form As New ShapeCalculator.Form1()

    Public Sub New()
        form.Show()
    End Sub

    ''' <summary>
    ''' Closing the form after each test keeps it from staying open and from being picked up by the
    ''' open-form searches in later handlers.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Function Box(name As String) As Control
        ' The search covers nested children such as group boxes, and taking element zero throws if
        ' no control has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Press(button As String)
        CType(Box(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Returns how many forms other than Form1 were open, and closed, during idle moments of one
    ''' button click.
    ''' </summary>
    Private Function PressAndCountMessages(button As String) As Integer
        Dim shown = 0
        ' Any modal form raised by the click runs its own message loop, which raises Idle; closing
        ' it here lets the click return, and ToArray copies the list before Close changes it.
        Dim onIdle As EventHandler = Sub()
                                         For Each message In Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f IsNot ShapeCalculator.Form1).ToArray()
                                             shown += 1
                                             message.Close()
                                         Next
                                     End Sub
        AddHandler Application.Idle, onIdle
        Press(button)
        RemoveHandler Application.Idle, onIdle
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsForm1WithFourBoxes()
        Dim boxes As String() = Nothing
        Dim onIdle As EventHandler = Nothing
        ' The handler removes itself first so it runs only once, then reads the group box captions
        ' of the new Form1, skipping the fixture's own form.
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim main = Application.OpenForms.OfType(Of ShapeCalculator.Form1)().First(Function(f) f IsNot form)
                     boxes = main.Controls.OfType(Of GroupBox)().Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray()
                     main.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        ' If no Idle fires during this call, boxes stays Nothing and the assertion below fails.
        GetType(ShapeCalculator.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal({"Circle", "Rectangle", "Trapezoid", "Triangle"}, boxes)
    End Sub

    <Fact>
    Public Sub RectangleGivesAreaAndPerimeter()
        ' Worked case: 3 by 4 gives area 12 and perimeter 2 × (3 + 4) = 14.
        Box("RectLengthText").Text = "3"
        Box("RectWidthText").Text = "4"
        Press("RectCalculate")
        Assert.Equal("12", Box("RectAreaText").Text)
        Assert.Equal("14", Box("RectPeriText").Text)
        Box("RectLengthText").Text = "2.5"
        Press("RectCalculate")
        Assert.Equal("10.0", Box("RectAreaText").Text)
        Assert.Equal("13.0", Box("RectPeriText").Text)
        ' 50000 × 50000 is 2500000000, beyond the Int32 maximum of 2147483647.
        Box("RectLengthText").Text = "50000"
        Box("RectWidthText").Text = "50000"
        Press("RectCalculate")
        Assert.Equal("2500000000", Box("RectAreaText").Text)
    End Sub

    <Fact>
    Public Sub TriangleKeepsTheHalf()
        Box("TriBaseText").Text = "3"
        Box("TriHeightText").Text = "5"
        Press("TriCalculate")
        Assert.Equal("7.5", Box("TriAreaText").Text)
        Box("TriBaseText").Text = "2.5"
        Press("TriCalculate")
        Assert.Equal("6.25", Box("TriAreaText").Text)
    End Sub

    <Fact>
    Public Sub CircleGivesAreaAndCircumference()
        Box("CircRadiusText").Text = "3"
        Press("CircCalculate")
        ' Expected text is produced by converting the Double result to Decimal, so the form's
        ' output must match that Decimal formatting.
        Assert.Equal(CDec(Math.PI * 9).ToString(), Box("CircAreaText").Text)
        Assert.Equal(CDec(2 * Math.PI * 3).ToString(), Box("CircCircText").Text)
        Box("CircRadiusText").Text = "2.5"
        Press("CircCalculate")
        Assert.Equal(CDec(Math.PI * 6.25).ToString(), Box("CircAreaText").Text)
        Assert.Equal(CDec(2 * Math.PI * 2.5).ToString(), Box("CircCircText").Text)
    End Sub

    <Fact>
    Public Sub TrapezoidKeepsTheHalf()
        Box("TrapB1Text").Text = "3"
        Box("TrapB2Text").Text = "4"
        Box("TrapHeightText").Text = "5"
        Press("TrapCalculate")
        ' Worked case: (3 + 4) × 5 / 2 = 17.5, and with 2.5 the result is 6.5 × 5 / 2 = 16.25.
        Assert.Equal("17.5", Box("TrapAreaText").Text)
        Box("TrapB1Text").Text = "2.5"
        Press("TrapCalculate")
        Assert.Equal("16.25", Box("TrapAreaText").Text)
    End Sub

    <Fact>
    Public Sub BlankInputShowsAMessageInEveryBox()
        For Each button In {"RectCalculate", "TriCalculate", "CircCalculate", "TrapCalculate"}
            ' With every box still blank, each button must raise exactly one extra form.
            Assert.Equal(1, PressAndCountMessages(button))
        Next
    End Sub
End Class

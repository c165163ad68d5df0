''' <summary>
''' Running sums and a count are kept as points arrive, so Calculate needs no pass over the arrays.
''' </summary>
Public Class frmLinearRegressions

    ' value to hold total number of points
    Dim totalPoints As Integer

    ' Dynamic arrays to hold the points
    ' Each array starts with one slot so the first point fits at index 0.
    Dim xValues(0 To 0) As Double
    Dim yValues(0 To 0) As Double

    ' values to hold the sum of all the x and y values
    Dim xValuesSum As Double
    Dim yValuesSum As Double
    ' and of the squared x values and the x*y products, for the least-squares slope
    Dim xSquaredValuesSum As Double
    Dim xyValuesSum As Double

    ' adding the new points to the arrays, points listbox and increasing the value of totalPoints by 1
    Private Sub btnAddPoint_Click(sender As Object, e As EventArgs) Handles btnAddPoint.Click

        ' The text is converted to Double implicitly; empty or non-numeric input throws here,
        ' before any total is changed.
        Dim x As Double = txtX.Text
        Dim y As Double = txtY.Text

        ' adding 1 to total points
        totalPoints += 1

        ' adding the values to the sumValues
        xValuesSum += x
        yValuesSum += y
        xSquaredValuesSum += x * x
        xyValuesSum += x * y

        ' adding the values to the arrays
        xValues(totalPoints - 1) = x
        yValues(totalPoints - 1) = y

        ' adding the point to the listbox
        lstPoints.Items.Add("(" & xValues(totalPoints - 1) & "," & yValues(totalPoints - 1) & ")")

        ' clearing the text fields
        txtX.Clear()
        txtY.Clear()

        ' enabling calculate button
        btnCalculate.Enabled = True

        ' resizing both arrays
        ReDim xValues(0 To totalPoints)
        ReDim yValues(0 To totalPoints)

        ' setting the focus to the X textbox
        txtX.Focus()

    End Sub

    ' calculating the linear equation
    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click

        ' Calculate is enabled only after a point is added, so totalPoints is at least 1. Points
        ' (1,2) and (3,6) give averages 2 and 4 and the least-squares line "y = 2x + 0".
        ' Variables for XAvg and YAvg
        Dim xValuesAvg As Double = xValuesSum / totalPoints
        Dim yValuesAvg As Double = yValuesSum / totalPoints
        Dim slope As Double = (xyValuesSum - totalPoints * xValuesAvg * yValuesAvg) / (xSquaredValuesSum - totalPoints * xValuesAvg * xValuesAvg)


        ' Show the Linear Equation
        lblEquation.Text = "y = " & slope & "x + " & yValuesAvg - slope * xValuesAvg

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        ' Clearing list box for points and resetting all values
        lstPoints.Items.Clear()
        xValuesSum = 0
        yValuesSum = 0
        xSquaredValuesSum = 0
        xyValuesSum = 0
        totalPoints = 0
        ReDim xValues(0 To 0)
        ReDim yValues(0 To 0)


        ' Set Enables to true
        btnAddPoint.Enabled = True
        ' Reset returns the form to its startup state, with Calculate disabled until a new point
        ' is added.
        btnCalculate.Enabled = False

        ' Clear Text Fields
        txtX.Clear()
        txtY.Clear()
        lblEquation.Text = ""

        ' Set Focus to Add Point
        btnAddPoint.Focus()

    End Sub

End Class

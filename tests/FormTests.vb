Imports System.Windows.Forms
Imports Linear_Regressions
Imports Xunit

''' <summary>
''' Drives the regression form through its own controls. Each test shows a fresh form, types into
''' the X and Y boxes and clicks buttons, then checks the point list, the boxes, the Calculate
''' button's state and the equation label. Using blocks dispose every form. A nested application
''' subclass builds the main form without running the application.
''' </summary>
Public Class FormTests

    ' Button.PerformClick does nothing until the form is shown.
    Private Shared Function ShownForm() As frmLinearRegressions
        Dim form As New frmLinearRegressions()
        form.Show()
        Return form
    End Function

    Private Shared Sub AddPoint(form As frmLinearRegressions, x As String, y As String)
        form.txtX.Text = x
        form.txtY.Text = y
        form.btnAddPoint.PerformClick()
    End Sub

    ' The points of the code's own comment, added and calculated as a user would.
    Private Shared Function EquationOfOneTwoAndThreeSix(form As frmLinearRegressions) As String
        AddPoint(form, "1", "2")
        AddPoint(form, "3", "6")
        form.btnCalculate.PerformClick()
        Return form.lblEquation.Text
    End Function

    Private Class StartedApplication
        Inherits Global.Linear_Regressions.My.MyApplication

        Function CreatedMainForm() As Form
            ' OnCreateMainForm assigns MainForm, so it must run before MainForm is read.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheRegressionsForm()
        Using form = New StartedApplication().CreatedMainForm()
            Assert.IsType(Of frmLinearRegressions)(form)
        End Using
    End Sub

    <Fact>
    Public Sub AddPointListsThePointClearsTheBoxesAndEnablesCalculate()
        Using form = ShownForm()
            Assert.False(form.btnCalculate.Enabled)
            AddPoint(form, "1", "2")
            AddPoint(form, "3", "6")
            ' Points are listed as (x,y), with no space, in the order they were added.
            Assert.Equal({"(1,2)", "(3,6)"}, form.lstPoints.Items.Cast(Of String)())
            Assert.Equal("", form.txtX.Text)
            Assert.Equal("", form.txtY.Text)
            Assert.True(form.btnCalculate.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheEquation()
        Using form = ShownForm()
            ' Through (1,2) and (3,6), the slope is (6-2)/(3-1)=2 and the intercept is 2-2*1=0.
            Assert.Equal("y = 2x + 0", EquationOfOneTwoAndThreeSix(form))
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsEverythingAndStartsAfresh()
        Using form = ShownForm()
            AddPoint(form, "5", "1")
            ' A leftover X value and an earlier result check that Reset clears more than the list.
            ' The final equation shows that (5,1) no longer counts.
            form.txtX.Text = "7"
            form.btnCalculate.PerformClick()
            form.btnReset.PerformClick()
            Assert.Empty(form.lstPoints.Items)
            Assert.Equal("", form.txtX.Text)
            Assert.Equal("", form.lblEquation.Text)
            Assert.False(form.btnCalculate.Enabled)
            Assert.Equal("y = 2x + 0", EquationOfOneTwoAndThreeSix(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddPointWithAnEmptyXOrYThrowsAndCountsNothing()
        Using form = ShownForm()
            form.txtY.Text = "2"
            ' With X empty, the click throws. The last check shows that neither failed click kept
            ' a point.
            Assert.Throws(Of InvalidCastException)(Sub() form.btnAddPoint.PerformClick())
            Assert.Throws(Of InvalidCastException)(Sub() AddPoint(form, "4", ""))
            Assert.Equal("y = 2x + 0", EquationOfOneTwoAndThreeSix(form))
        End Using
    End Sub

End Class

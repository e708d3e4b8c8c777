Imports System.Globalization
Imports System.Threading

''' <summary>
''' Evaluate's defaults (digit grouping ".", decimal ",") and CDate follow the host's Italian
''' culture, so each test runs under it.
''' </summary>
Public Class FunctionsTests
    Implements IDisposable

    Private ReadOnly oldCulture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub

    <Fact>
    Public Sub EvaluatesArithmeticFunctionsStringsAndDates()
        Assert.Equal("14", Functions.Evaluate("2+3*4"))
        Assert.Equal("6", Functions.Evaluate("2*+3"))
        Assert.Equal("4", Functions.Evaluate("sqrt(abs(-16))"))
        ' A comma between the arguments of a list separates them; a result's decimal comma does not.
        Assert.Equal("9", Functions.Evaluate("max(3,9,4)"))
        Assert.Equal("2,5", Functions.Evaluate("max(1,sqrt(6,25))"))
        Assert.Equal("'IT''S ok'", Functions.Evaluate("toupper('it''s') + ' ok'"))
        Assert.Equal("'01/01/2021'", Functions.Evaluate("dateadd('d', 1, '31/12/2020')"))
        Assert.Equal("'Thursday'", Functions.Evaluate("dayofweek('31/12/2020')"))
        ' A month name or a standard format is longer than its mask.
        Assert.Equal("'" & Format(Now, "MMMM-yyyy") & "'", Functions.Evaluate("getdatetime('MMMM-yyyy')"))
        Assert.Equal("'" & Format(Now, "d") & "'", Functions.Evaluate("getdatetime('d')"))
        Assert.Equal("abc", Functions.RemoveQualifier("#abc#", "#"))
        Assert.Equal("'abc'", Functions.RemoveQualifier("'abc'", "#"))
        Assert.ThrowsAny(Of Exception)(Function() Functions.Evaluate("2+"))
    End Sub

    <Fact>
    Public Sub EvaluatesABooleanOnTheFirstCall()
        ' The state of a process where Evaluate has not run yet.
        Functions.fTrue = Nothing
        Functions.fFalse = Nothing
        Assert.Equal("1", Functions.Evaluate("1 and 1"))
    End Sub

    <Fact>
    Public Sub ValidatesByConversion()
        Assert.True(Functions.Validate("255", Functions.ValidTypes.TypeByte))
        Assert.False(Functions.Validate("300", Functions.ValidTypes.TypeByte))
        Assert.True(Functions.Validate("31/12/2020", Functions.ValidTypes.TypeDateTime))
        Assert.False(Functions.Validate("31/13/2020", Functions.ValidTypes.TypeDateTime))
    End Sub

    <Fact>
    Public Sub VisualizzaFormClosesTheOpenFormOfTheSameName()
        Dim first As New FormPlus With {.Name = "frmTest"}
        Dim second As New FormPlus With {.Name = "frmTest"}
        Try
            Functions.VisualizzaForm(first)
            Functions.VisualizzaForm(second)
            Assert.True(first.IsDisposed)
            Assert.True(second.Visible)
        Finally
            second.Close()
            first.Dispose()
        End Try
    End Sub

End Class

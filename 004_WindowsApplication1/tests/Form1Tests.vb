Imports WindowsApplication1
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Showing the form raises its Load event before a test reads the text boxes; each caller
    ''' disposes the form through Using.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub LoadFillsTodaysDate()
        Using form = Shown()
            Assert.Equal(Today, CDate(form.TextBox1.Text))
        End Using
    End Sub

    ''' <summary>
    ''' Each pair takes the day before and the day a season starts, e.g. 20 March gives ZIMA and 21
    ''' March JARO; 15 November checks mid-season.
    ''' </summary>
    <Theory>
    <InlineData(3, 20, "ZIMA"), InlineData(3, 21, "JARO"), InlineData(6, 20, "JARO"), InlineData(6, 21, "LÉTO")>
    <InlineData(9, 22, "LÉTO"), InlineData(9, 23, "PODZIM"), InlineData(12, 20, "PODZIM"), InlineData(12, 21, "ZIMA")>
    <InlineData(11, 15, "PODZIM")>
    Public Sub SeasonOfTypedDate(ByVal month As Integer, ByVal day As Integer, ByVal season As String)
        Using form = Shown()
            ' The text uses the current culture's short date format.
            form.TextBox1.Text = New Date(2023, month, day).ToShortDateString()
            form.Button1.PerformClick()
            Assert.Equal(season, form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNotADateIsReported()
        Using form = Shown()
            form.TextBox1.Text = "not a date"
            form.Button1.PerformClick()
            Assert.Equal("Neplatné datum", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DatumButtonPutsBackTodaysDate()
        Using form = Shown()
            ' A date far from today shows that Button2 really overwrites the text.
            form.TextBox1.Text = New Date(2000, 1, 1).ToShortDateString()
            form.Button2.PerformClick()
            Assert.Equal(Today, CDate(form.TextBox1.Text))
        End Using
    End Sub
End Class

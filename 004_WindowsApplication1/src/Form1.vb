''' <summary>
''' Shows the season for the date typed in TextBox1 in TextBox2, using fixed start days for each
''' season. Form1_Load and Button2 both fill the input with today's date, so Button1 classifies
''' today unless the user edits the text.
''' </summary>
Public Class Form1

    Dim datum As Date

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text converts to a date by the current culture; text that is not a date is reported in "Období".
        If Not IsDate(TextBox1.Text) Then
            TextBox2.Text = "Neplatné datum"
            Exit Sub
        End If
        ' The text converts by the same culture rules that IsDate checked, so the guard above
        ' keeps this conversion from failing.
        datum = TextBox1.Text
        Dim den = Day(datum)
        Dim mesic = Month(datum)
        ' The seasons start on 21 March, 21 June, 23 September and 21 December, and each date
        ' matches exactly one of the four tests. For example, 22 September has mesic 9 and den
        ' below 23, so it gives LÉTO.
        If (mesic = 4 Or mesic = 5 Or (mesic = 3 And den >= 21) Or (mesic = 6 And den < 21)) Then TextBox2.Text = "JARO"
        If (mesic = 7 Or mesic = 8 Or (mesic = 6 And den >= 21) Or (mesic = 9 And den < 23)) Then TextBox2.Text = "LÉTO"
        If (mesic = 10 Or mesic = 11 Or (mesic = 9 And den >= 23) Or (mesic = 12 And den < 21)) Then TextBox2.Text = "PODZIM"
        If (mesic = 1 Or mesic = 2 Or (mesic = 12 And den >= 21) Or (mesic = 3 And den < 21)) Then TextBox2.Text = "ZIMA"

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today is written as text in the current culture, so Button1 can read it back as a valid
        ' date.
        TextBox1.Text = Today
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = Today
    End Sub
End Class

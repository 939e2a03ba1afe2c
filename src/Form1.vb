''' <summary>
''' Stores up to 20 students as rows of a shared 20-by-3 string table filled in order through i,
''' finds a row by its first column, and averages the third column as numbers.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Column 0 comes from textBox2, column 1 from textBox1 and column 2, the grade, from textBox3.
    ''' </summary>
    Dim student(19, 2) As String
    ''' <summary>
    ''' Next free row; at 20 the table is full.
    ''' </summary>
    Dim i As Integer = 0

    Private Sub button1_Click(sender As System.Object, e As System.EventArgs) Handles button1.Click
        If i = 20 Then
            MessageBox.Show("the list is full")
            Return
        End If
        student(i, 0) = textBox2.Text
        student(i, 1) = textBox1.Text
        student(i, 2) = textBox3.Text
        i += 1

        MessageBox.Show("student added")
        textBox1.Text = ""
        textBox2.Text = ""
        textBox3.Text = ""
    End Sub

    Private Sub button2_Click(sender As System.Object, e As System.EventArgs) Handles button2.Click
        Dim num As Integer = 0
        lbnames.Text = ""
        lbmoadels.Text = ""
        ' Every row is checked with no early exit, so for duplicate keys the last match is shown.
        Do While num <> 20
            If student(num, 0) = tbsearch.Text Then
                lbnames.Text = student(num, 1)
                lbmoadels.Text = student(num, 2)
            End If
            num += 1
        Loop

    End Sub
    Private Sub button3_Click(sender As System.Object, e As System.EventArgs) Handles button3.Click
        Dim avg As Integer
        Dim sum As Double = 0
        Dim num As Integer = 0
        Dim j As Integer = 0
        Do While j <> 20
            ' Rows never added stay Nothing and, like an empty grade, are skipped; a grade may have
            ' decimals.
            If student(j, 2) <> "" Then
                num += 1
                ' A grade that is not a number makes Double.Parse throw.
                sum += Double.Parse(student(j, 2))
            End If
            j += 1
        Loop
        If num > 0 Then
            ' The Double result is rounded into an Integer, so grades 70 and 85 average 77.5 and
            ' show as 78; with no grades, avg stays 0.
            avg = sum / num
        End If
        lbmiyangin.Text = avg.ToString
    End Sub


End Class

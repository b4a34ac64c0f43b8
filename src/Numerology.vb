''' <summary>
''' Computes a digit total for the name typed into TextBox1 and shows it in two stages. Button1's
''' handler also runs when Button1 or the form receives Enter. It maps each letter, in either case,
''' to a value from 1 to 8, writes the raw sum to TextBox2, then adds the sum's decimal digits and
''' writes the result to TextBox3. Button2 clears all three boxes and Button3 ends the program.
''' </summary>
Public Class Numerology

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""



    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button1.Enter, MyBase.Enter
        Dim total As Integer = 0, Sum As Integer = 0, number As Integer, Sum2 As Integer = 0, sum3 As Integer = 0

        Dim j As Integer
        Dim name As String = TextBox1.Text
        For j = 0 To name.Length - 1
            ' Characters outside these eight letter groups, such as spaces or digits, add nothing,
            ' so an empty name gives 0.
            If name(j) Like "a" Or name(j) Like "j" Or name(j) Like "q" Or name(j) Like "i" Or name(j) Like "y" Or name(j) Like "A" Or name(j) Like "J" Or name(j) Like "Q" Or name(j) Like "I" Or name(j) Like "Y" Then
                Sum = Sum + 1
            ElseIf name(j) Like "b" Or name(j) Like "k" Or name(j) Like "r" Or name(j) Like "B" Or name(j) Like "K" Or name(j) Like "R" Then
                Sum = Sum + 2
            ElseIf name(j) Like "c" Or name(j) Like "g" Or name(j) Like "l" Or name(j) Like "s" Or name(j) Like "C" Or name(j) Like "G" Or name(j) Like "L" Or name(j) Like "S" Then
                Sum = Sum + 3
            ElseIf name(j) Like "d" Or name(j) Like "m" Or name(j) Like "t" Or name(j) Like "D" Or name(j) Like "M" Or name(j) Like "T" Then
                Sum = Sum + 4
            ElseIf name(j) Like "e" Or name(j) Like "h" Or name(j) Like "n" Or name(j) Like "x" Or name(j) Like "E" Or name(j) Like "H" Or name(j) Like "N" Or name(j) Like "X" Then
                Sum = Sum + 5
            ElseIf name(j) Like "u" Or name(j) Like "v" Or name(j) Like "w" Or name(j) Like "U" Or name(j) Like "V" Or name(j) Like "W" Then
                Sum = Sum + 6
            ElseIf name(j) Like "z" Or name(j) Like "o" Or name(j) Like "Z" Or name(j) Like "O" Then
                Sum = Sum + 7
            ElseIf name(j) Like "p" Or name(j) Like "f" Or name(j) Like "P" Or name(j) Like "F" Then
                Sum = Sum + 8
            End If
        Next


        TextBox2.Text = Sum

        number = 0
        Sum2 = 0

        ' The total is read back from TextBox2's text by implicit string-to-integer conversion, so
        ' it equals Sum; "Tom" gives 4+7+4 = 15, reduced to 1+5 = 6.
        total = TextBox2.Text
        If total > 8 Then
            While total > 0
                number = total Mod 10
                Sum2 = Sum2 + number
                total = Math.Floor(total / 10)
            End While
        Else
            TextBox3.Text = Sum
            Return
        End If


        ' At most two digit-summing passes run: 99 becomes 18, then 9.
        If Sum2 > 8 Then
            While Sum2 > 0
                number = Sum2 Mod 10
                sum3 = sum3 + number
                Sum2 = Math.Floor(Sum2 / 10)
            End While
            TextBox3.Text = sum3
            Return

        End If

        TextBox3.Text = Sum2

    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        End

    End Sub

    Private Sub Button1_Paint(sender As Object, e As PaintEventArgs) Handles Button1.Paint

    End Sub
End Class

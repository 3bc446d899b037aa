Public Class frmMain

    'Handles clicking the submit button
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        'If the user inputs valid numbers, the factors are shown, otherwise a warning is shown in a messagebox
        If (IsPositiveWhole(txtNumber.Text)) Then
            ' The text is converted to Integer here, and the Integer.MaxValue bound in
            ' IsPositiveWhole keeps that from overflowing.
            txtFactors.Text = FindPrimeFactors(txtNumber.Text)
        Else
            MessageBox.Show("You did not enter a positive, whole number.", "Invalid Input")
        End If

    End Sub

    'Checks to be sure that the user has entered a positive whole number
    Function IsPositiveWhole(ByVal inNumber As String) As Boolean

        'Is it a valid number
        If (IsNumeric(inNumber)) Then
            'Is it a whole number
            If (CDbl(inNumber) = CDbl(Int(inNumber)) And CDbl(inNumber) > 0 And CDbl(inNumber) <= Integer.MaxValue) Then
                Return True
            End If
        End If

        Return False

    End Function

    'Finds all the prime factors of a positive whole number and returns them as a string with a space between
    'them.
    Function FindPrimeFactors(ByVal inNumber As Integer) As String

        Dim total As String = ""
        Dim i As Integer = 2

        'Any positive number is divisible by 1
        If (inNumber = 1) Then
            total += "1 "
            Return total
        End If

        'Try each whole number, increasing to the next one after a factor is found in case it is a multiple of it
        While (inNumber > 1)
            If (inNumber Mod i = 0) Then
                total += i & " "
                inNumber \= i
            Else
                ' i advances only once it stops dividing, so repeated factors are all listed and
                ' composite values of i never divide. Example: 12 gives "2 2 3 ".
                i += 1
            End If
        End While

        Return total

    End Function

End Class

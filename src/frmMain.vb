Option Strict On
Public Class frmMain

    Dim numbers() As Integer = {4, 1, 6, 3, 9, 15}

    Private Sub btnFindMaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindMaxes.Click
        txtVBMax.Text = numbers.Max.ToString
        txtOurMax.Text = OurMax(numbers).ToString
    End Sub

    Private Sub btnAddNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNumber.Click
        'Declare a variable to hold the new value
        Dim intNew As Integer
        'Ask for the new value (the second InputBox parameter is the caption)
        Dim strInput As String = InputBox("Enter a number to add to the Array", "Add a Number")
        ' Cancel returns an empty string, which is not numeric, so nothing is added.
        If Not IsNumeric(strInput) Then Exit Sub
        ' CInt rounds fractions, e.g. "3.7" becomes 4; a number outside the Integer range is not added.
        Try
            intNew = CInt(strInput)
        Catch ex As OverflowException
            Exit Sub
        End Try
        'ReDim the array using Preserve to hold one more element
        ReDim Preserve numbers(numbers.Count)
        'Assign the new value to the last element in the array
        numbers(numbers.Count - 1) = intNew
    End Sub

    ''' <summary>
    ''' Requires at least one element: inNumbers(0) seeds the maximum, so an empty array throws.
    ''' </summary>
    Function OurMax(ByVal inNumbers() As Integer) As Integer
        ' our max solution
        Dim tempMax As Integer = inNumbers(0)

        ' Starts at 1 because element 0 is already in tempMax.
        For intElement = 1 To inNumbers.Count - 1
            If inNumbers(intElement) > tempMax Then
                tempMax = inNumbers(intElement)
            End If
        Next

        Return tempMax
    End Function

End Class

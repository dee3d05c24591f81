Module ffcMath

    ''' <summary>
    ''' This floors rather than truncating toward zero: 2.37 gives 2.3, but -2.37 gives -2.4.
    ''' </summary>
    Friend Function TruncateToTenth(ByVal inputValue As Double) As Double

        Dim workingValue As Double = 0

        ' Shift one decimal place
        workingValue = inputValue * 10

        ' Truncate
        workingValue = Math.Floor(Val(workingValue.ToString(System.Globalization.CultureInfo.InvariantCulture)))

        ' Shift back
        workingValue = workingValue / 10

        Return workingValue

    End Function

    ''' <summary>
    ''' Going through ToString and Val lets 0.29 * 100, stored just under 29, come back as 0.29
    ''' instead of 0.28.
    ''' </summary>
    Friend Function TruncateToHundreth(ByVal inputValue As Double) As Double

        Dim workingValue As Double = 0

        ' Shift two decimal places
        workingValue = inputValue * 100

        ' Truncate
        workingValue = Math.Floor(Val(workingValue.ToString(System.Globalization.CultureInfo.InvariantCulture)))

        ' Shift back
        workingValue = workingValue / 100

        Return workingValue

    End Function

    Friend Function SafeFloor(ByVal inputValue As Double) As Integer

        ' Watch for cases like 41.99999999999999 getting truncated to 41 instead of 42 by Math.Floor
        SafeFloor = CInt(Math.Floor(Val(inputValue.ToString(System.Globalization.CultureInfo.InvariantCulture))))

    End Function

End Module

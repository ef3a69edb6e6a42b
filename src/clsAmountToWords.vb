''' <summary>
''' The class is NotInheritable and its constructor is Protected, so no instance can be created from
''' outside; every member is shared.
''' </summary>
Public NotInheritable Class clsAmountToWords

    ' Globalized strings for separators and words
    ' The default values can be changed.

    Public Shared DecimalSeparator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    Public Shared GroupSeparator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator
    Public Shared SpaceString As String = " "
    Public Shared AndString As String = "and"
    Public Shared DashString As String = " "
    Public Shared DecimalString As String = "."
    Public Shared NegativeString As String = "-"
    ''' <summary>
    ''' The integer part is passed through CInt, and this bound keeps it within Int32.MaxValue. The
    ''' fraction is limited separately, to nine digits.
    ''' </summary>
    Public Const MAX_DECIMAL_VALUE As Decimal = 2147483647.2147483647D

    ' Here are roots of numbers, also local language
    ' dependent enumeration from which number words
    ' are created
    ' Note that this works really well for English only

    Public Enum RootNumbers
        zero = 0
        one = 1
        two = 2
        three = 3
        four = 4
        five = 5
        six = 6
        seven = 7
        eight = 8
        nine = 9
        ten = 10
        eleven = 11
        twelve = 12
        thirteen = 13
        fourteen = 14
        fifteen = 15
        sixteen = 16
        seventeen = 17
        eighteen = 18
        nineteen = 19
        twenty = 20
        thirty = 30
        forty = 40
        fifty = 50
        sixty = 60
        seventy = 70
        eighty = 80
        ninety = 90
        hundred = 100
        thousand = 1000
        million = 1000000
        billion = 1000000000
    End Enum

    ' Constructors did not need at all because all members
    ' are shared

    Protected Sub New()
    End Sub

    ' Method to get the word presentation of root number 
    ' Note that this will handle only numbers between values 
    ' in RootNumbers enumeration

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Shared Function GetRootNumberWord(ByVal number As RootNumbers) As String
        Return System.Enum.GetName(GetType(RootNumbers), number)
    End Function

    ' Method to get the word presentation of root number 
    ' Note that this will handle only numbers between values 
    ' in RootNumbers enumeration

    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Shared Function GetRootNumberWord(ByVal number As Integer) As String
        ' Enum.GetName returns Nothing for any value that is not in RootNumbers, such as 21.
        ' Callers must pass an exact root value.
        Return System.Enum.GetName(GetType(RootNumbers), number)
    End Function

    ' Read all digits and seek for word presentation
    ' Handy on numbers like those in serial numbers, phone number
    ' when you want to read numbers digit by digit like
    ' zero four two, seven two four four

    Public Shared Function GetDigitWords(ByVal number As Integer) As String
        Dim resultbuilder As New System.Text.StringBuilder()
        For Each digit As Char In number.ToString().ToCharArray()
            If resultbuilder.Length > 0 Then
                resultbuilder.Append(SpaceString)
            End If
            ' Val on a single digit character gives 0 to 9, which maps straight to a root word.
            ' For example, 4207 gives four two zero seven.
            resultbuilder.Append(GetRootNumberWord(Val(digit)))
        Next
        Return resultbuilder.ToString()
    End Function

    ' Main function for making number to to word string presentation
    ' Can handle numbers up to MAX_DECIMAL_VALUE

    Public Shared Function GetNumberWords(ByVal number As Decimal) As String

        ' Outside the limits, the text Overflow is returned instead of an exception being thrown.
        If number > MAX_DECIMAL_VALUE OrElse number <= Int32.MinValue Then
            Return "Overflow"
        Else
            Dim _StrNumDecValue As String()
            Dim resultbuilder As New System.Text.StringBuilder()
            ' DecimalSeparator is read from the culture once, when the type loads. If the current
            ' culture changes later, ToString may use another separator, and then the fraction is
            ' not split off.
            _StrNumDecValue = (number.ToString().Split(
                            New String() {DecimalSeparator}, StringSplitOptions.None))

            If number < 0 AndAlso CInt(_StrNumDecValue(0)) = 0 Then
                resultbuilder.Append(NegativeString)
                resultbuilder.Append(SpaceString)
            End If
            resultbuilder.Append(GetNumberWords(CInt(_StrNumDecValue(0))))

            If _StrNumDecValue.Length > 1 Then
                resultbuilder.Append(SpaceString)
                resultbuilder.Append(DecimalString)
                resultbuilder.Append(SpaceString)

                ' Trailing zeros are dropped, so 12.50 reads twelve . five.
                Dim DecimalValString As String = _StrNumDecValue(1).TrimEnd("0"c)

                ' Nine digits at most keep CInt within Int32. Any extra digits are cut off, not
                ' rounded.
                If DecimalValString.Length > 9 Then
                    DecimalValString = DecimalValString.Substring(0, 9)
                End If
                If DecimalValString.Length > 0 Then
                    For z As Integer = 1 To DecimalValString.Length - DecimalValString.TrimStart("0"c).Length
                        resultbuilder.Append(GetRootNumberWord(RootNumbers.zero))
                        resultbuilder.Append(SpaceString)
                    Next
                    resultbuilder.Append(GetDigitWords(CInt(DecimalValString)))
                End If


            End If




            Return resultbuilder.ToString()
        End If


    End Function

    ' Main function for making number to to word string presentation
    ' Can handle numbers from
    ' 2147483647 to -2147483647


    Public Shared Function GetNumberWords(ByVal number As Int32) As String
        ' Zero is quite special
        If number = 0 Then
            Return GetRootNumberWord(RootNumbers.zero)
        End If

        ' If number is negative make it positive and 
        ' return recursively word presentation
        If number < 0 Then
            ' Int32.MinValue cannot take this path, because Math.Abs throws OverflowException for
            ' it.
            Return NegativeString + SpaceString + GetNumberWords(
                   Math.Abs(number))
        End If

        Dim resultbuilder As New System.Text.StringBuilder()
        Dim i As Integer

        ' i steps through 9, 6, 3 and 2, then 0 ends the loop; these powers match billion,
        ' million, thousand and hundred in RootNumbers. Each group quotient is spelled
        ' recursively, so 1234567 gives one million two hundred and thirty four thousand five
        ' hundred and sixty seven.
        i = 9
        Do While i > 1
            ' Math.Pow returns a Double, but these powers are exact and 10^9 still fits Int32.
            Dim powerResult As Integer = CInt(Math.Pow(10, i))

            If (number \ powerResult) > 0 Then
                resultbuilder.Append(GetNumberWords(number \ powerResult))
                resultbuilder.Append(SpaceString)
                resultbuilder.Append(GetRootNumberWord(powerResult))
                resultbuilder.Append(SpaceString)
                number = number Mod powerResult
            End If
            Select Case i
                Case 9
                    i = 6
                    Exit Select
                Case 6
                    i = 3
                    Exit Select
                Case 3
                    i = 2
                    Exit Select
                Case Else
                    i = 0
                    Exit Select
            End Select
        Loop

        ' If the number was not evenly divided by numbers 
        ' bigger than 100, use simple root numbers and combine
        ' them. 

        ' Note that this works only on English language
        If number > 0 Then
            ' And is written only after a larger group: 105 gives one hundred and five, while 5
            ' gives just five.
            If (resultbuilder.Length > 0) Then
                resultbuilder.Append(AndString)
                resultbuilder.Append(SpaceString)
            End If
            If number < 20 Then
                resultbuilder.Append(GetRootNumberWord(number))
            Else
                ' This rounds down to the tens word. For example, 47 gives forty, then seven after
                ' DashString.
                resultbuilder.Append(GetRootNumberWord(
                    (number \ 10) * 10))

                Dim lastDigit As Integer =
                    number Mod 10

                ' if the original number was not divided 
                ' evenly by 10
                If lastDigit > 0 Then
                    resultbuilder.Append(DashString)
                    resultbuilder.Append(GetRootNumberWord(
                      lastDigit))
                End If
            End If
        End If

        Return resultbuilder.ToString()
    End Function
End Class

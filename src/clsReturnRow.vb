''' <summary>
''' One row of a return's table: an amount for each of the six period columns and their total.
''' </summary>
<Serializable()> Public Class clsReturnRow

    Public Property FirstColumn As Double
    Public Property SecondColumn As Double
    Public Property ThirdColumn As Double
    Public Property FourthColumn As Double
    Public Property FifthColumn As Double
    Public Property SixthColumn As Double
    Public Property TotalColumn As Double
    Public Property Info As String = ""

    ''' <summary>Adds the six amounts to the columns and totals the row again.</summary>
    Public Sub Add(ByVal First As Double, ByVal Second As Double, ByVal Third As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double)
        FirstColumn += First
        SecondColumn += Second
        ThirdColumn += Third
        FourthColumn += Fourth
        FifthColumn += Fifth
        SixthColumn += Sixth
        ReCalculate()
    End Sub

    ''' <summary>Sets the first three columns, clears the others and totals the row.</summary>
    Public Sub Reset(ByVal First As Double, ByVal Second As Double, ByVal Third As Double)
        Reset(First, Second, Third, 0, 0, 0)
    End Sub

    Public Sub Reset(ByVal First As Double, ByVal Second As Double, ByVal Third As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double)
        FirstColumn = First
        SecondColumn = Second
        ThirdColumn = Third
        FourthColumn = Fourth
        FifthColumn = Fifth
        SixthColumn = Sixth
        ReCalculate()
    End Sub

    ''' <summary>Takes the columns of another row; Nothing clears this one.</summary>
    Public Sub Reset(ByVal Row As clsReturnRow)
        If Row Is Nothing Then
            Reset(0, 0, 0, 0, 0, 0)
        Else
            Reset(Row.FirstColumn, Row.SecondColumn, Row.ThirdColumn, Row.FourthColumn, Row.FifthColumn, Row.SixthColumn)
        End If
    End Sub

    Public Sub ReCalculate()
        TotalColumn = FirstColumn + SecondColumn + ThirdColumn + FourthColumn + FifthColumn + SixthColumn
    End Sub

    Public Function Copy() As clsReturnRow
        Dim Row As New clsReturnRow With {.Info = Info}
        Row.Reset(Me)
        Return Row
    End Function

    ''' <summary>True when the other row holds the same six amounts.</summary>
    Public Function ValueEquals(ByVal Row As clsReturnRow) As Boolean
        If Row Is Nothing Then Return False
        Return FirstColumn = Row.FirstColumn AndAlso SecondColumn = Row.SecondColumn AndAlso ThirdColumn = Row.ThirdColumn AndAlso
            FourthColumn = Row.FourthColumn AndAlso FifthColumn = Row.FifthColumn AndAlso SixthColumn = Row.SixthColumn
    End Function

    Public Overrides Function ToString() As String
        Return String.Format("{0} {1:N0} {2:N0} {3:N0} {4:N0} {5:N0} {6:N0} = {7:N0}", Info, FirstColumn, SecondColumn, ThirdColumn, FourthColumn, FifthColumn, SixthColumn, TotalColumn).Trim
    End Function
End Class

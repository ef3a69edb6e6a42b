Imports System.ComponentModel

''' <summary>
''' One row of the ad valorem rate grid (B1.15/B2.15): value of each period taxed at percent rates.
''' </summary>
<Serializable()> Public Class clsAdvalorem
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Each rate is a percent held as a Decimal. Its setter raises PropertyChanged only when the
    ''' new value differs, so setting the same rate twice raises the event once. TaxRate multiplies
    ''' each period's value directly; for example, TaxPayableFirst is ColumnFirst × TaxRate / 100.
    ''' </summary>
    Private m_TaxRate As Decimal
    Public Property TaxRate() As Decimal
        Get
            Return m_TaxRate
        End Get
        Set(ByVal value As Decimal)
            If m_TaxRate <> value Then
                m_TaxRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("TaxRate"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Formats with the invariant culture, so the decimal separator is always "." whatever the
    ''' machine's culture. Decimal keeps its scale, so a rate of 14.50 gives "14.50" and 14.5 gives
    ''' "14.5".
    ''' </summary>
    Public ReadOnly Property TaxRateString() As String
        Get
            Return m_TaxRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the tax, SB and Krishi Kalyan rates, this rate is applied to the tax of a period and
    ''' not to its value.
    ''' </summary>
    Private m_EducationCessRate As Decimal
    Public Property EducationCessRate() As Decimal
        Get
            Return m_EducationCessRate
        End Get
        Set(ByVal value As Decimal)
            If m_EducationCessRate <> value Then
                m_EducationCessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("EducationCessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property EducationCessRateString() As String
        Get
            Return m_EducationCessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like the education cess rate, this rate is charged on the period's tax, not on its value.
    ''' </summary>
    Private m_SHECessRate As Decimal
    Public Property SHECessRate() As Decimal
        Get
            Return m_SHECessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SHECessRate <> value Then
                m_SHECessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SHECessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property SHECessRateString() As String
        Get
            Return m_SHECessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' This cess is charged on the period's value itself, like TaxRate, and so does not depend on
    ''' TaxRate. The constructors never set it, so it starts at 0.
    ''' </summary>
    Private m_SBCessRate As Decimal
    Public Property SBCessRate() As Decimal
        Get
            Return m_SBCessRate
        End Get
        Set(ByVal value As Decimal)
            If m_SBCessRate <> value Then
                m_SBCessRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SBCessRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property SBCessRateString() As String
        Get
            Return m_SBCessRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' This cess is charged on the period's value, the same way as the SB cess, and starts at 0
    ''' because no constructor parameter sets it.
    ''' </summary>
    Private m_KrishiKalyanRate As Decimal
    Public Property KrishiKalyanRate() As Decimal
        Get
            Return m_KrishiKalyanRate
        End Get
        Set(ByVal value As Decimal)
            If m_KrishiKalyanRate <> value Then
                m_KrishiKalyanRate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("KrishiKalyanRate"))
            End If
        End Set
    End Property
    Public ReadOnly Property KrishiKalyanRateString() As String
        Get
            Return m_KrishiKalyanRate.ToString(Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each of the six period values recomputes ColumnTotal after raising its own change. So after
    ''' any column setter runs, ColumnTotal is the sum of all six. For example, with 1000 and 2000
    ''' in the first two columns, setting ColumnThird to 500 makes ColumnTotal 3500.
    ''' </summary>
    Private m_ColumnFirst As Double
    Public Property ColumnFirst() As Double
        Get
            Return m_ColumnFirst
        End Get
        Set(ByVal value As Double)
            If m_ColumnFirst <> value Then
                m_ColumnFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFirst"))
                ' The sum reads the backing fields and goes through the ColumnTotal setter. That
                ' setter raises its own change only when the sum really moves, so a change from 0
                ' to 0 raises nothing.
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same rule as ColumnFirst: a change raises this column's event and then resums ColumnTotal
    ''' from all six fields.
    ''' </summary>
    Private m_ColumnSecond As Double
    Public Property ColumnSecond() As Double
        Get
            Return m_ColumnSecond
        End Get
        Set(ByVal value As Double)
            If m_ColumnSecond <> value Then
                m_ColumnSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnSecond"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnThird As Double
    Public Property ColumnThird() As Double
        Get
            Return m_ColumnThird
        End Get
        Set(ByVal value As Double)
            If m_ColumnThird <> value Then
                m_ColumnThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnThird"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnFourth As Double
    Public Property ColumnFourth() As Double
        Get
            Return m_ColumnFourth
        End Get
        Set(ByVal value As Double)
            If m_ColumnFourth <> value Then
                m_ColumnFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFourth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    Private m_ColumnFifth As Double
    Public Property ColumnFifth() As Double
        Get
            Return m_ColumnFifth
        End Get
        Set(ByVal value As Double)
            If m_ColumnFifth <> value Then
                m_ColumnFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnFifth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same rule as the other columns; this is the last value that feeds ColumnTotal.
    ''' </summary>
    Private m_ColumnSixth As Double
    Public Property ColumnSixth() As Double
        Get
            Return m_ColumnSixth
        End Get
        Set(ByVal value As Double)
            If m_ColumnSixth <> value Then
                m_ColumnSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnSixth"))
                ColumnTotal = m_ColumnFirst + m_ColumnSecond + m_ColumnThird + m_ColumnFourth + m_ColumnFifth + m_ColumnSixth
            End If
        End Set
    End Property
    ''' <summary>
    ''' The setter is public, but any later column change overwrites a value set here with the
    ''' six-column sum.
    ''' </summary>
    Private m_ColumnTotal As Double
    Public Property ColumnTotal() As Double
        Get
            Return m_ColumnTotal
        End Get
        Set(ByVal value As Double)
            If m_ColumnTotal <> value Then
                m_ColumnTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnTotal"))
            End If
        End Set
    End Property
    ''' <summary>Same as EducationCessRate.</summary>
    Public ReadOnly Property EduCessRate() As Decimal
        Get
            ' Reads through the EducationCessRate property, so both names always give the same
            ' value.
            Return EducationCessRate
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableFirst() As Double
        Get
            ' Worked example: ColumnFirst 100000 at TaxRate 14 gives 14000. The Decimal rate
            ' widens to Double, so the result is a Double and is not rounded.
            Return ColumnFirst * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFirst() As Double
        Get
            ' Continuing the example, 14000 of tax at an education cess rate of 2 gives 280.
            Return TaxPayableFirst * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFirst() As Double
        Get
            ' With an SHE cess rate of 1, the 14000 of tax gives 140.
            Return TaxPayableFirst * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFirst() As Double
        Get
            ' Charged on the value, not the tax: 100000 at 0.5 gives 500, whatever TaxRate is.
            Return ColumnFirst * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFirst() As Double
        Get
            ' Also charged on the value: 100000 at 0.5 gives 500.
            Return ColumnFirst * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableSecond() As Double
        Get
            ' Same formulas as the first period, applied to ColumnSecond. Nothing is stored; every
            ' read recomputes from the current value and rates.
            Return ColumnSecond * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableSecond() As Double
        Get
            Return TaxPayableSecond * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableSecond() As Double
        Get
            Return TaxPayableSecond * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableSecond() As Double
        Get
            Return ColumnSecond * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableSecond() As Double
        Get
            Return ColumnSecond * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableThird() As Double
        Get
            Return ColumnThird * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableThird() As Double
        Get
            Return TaxPayableThird * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableThird() As Double
        Get
            Return TaxPayableThird * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableThird() As Double
        Get
            Return ColumnThird * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableThird() As Double
        Get
            Return ColumnThird * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableFourth() As Double
        Get
            Return ColumnFourth * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFourth() As Double
        Get
            Return TaxPayableFourth * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFourth() As Double
        Get
            Return TaxPayableFourth * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFourth() As Double
        Get
            Return ColumnFourth * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFourth() As Double
        Get
            Return ColumnFourth * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableFifth() As Double
        Get
            Return ColumnFifth * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableFifth() As Double
        Get
            Return TaxPayableFifth * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableFifth() As Double
        Get
            Return TaxPayableFifth * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableFifth() As Double
        Get
            Return ColumnFifth * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableFifth() As Double
        Get
            Return ColumnFifth * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>Tax, cesses of one period: value&times;rate%; education and SHE cess on that tax.</summary>
    Public ReadOnly Property TaxPayableSixth() As Double
        Get
            ' The sixth period follows the same pattern. No property here adds the six periods'
            ' payables together.
            Return ColumnSixth * TaxRate / 100
        End Get
    End Property
    Public ReadOnly Property EduCessPayableSixth() As Double
        Get
            Return TaxPayableSixth * EducationCessRate / 100
        End Get
    End Property
    Public ReadOnly Property SHECessPayableSixth() As Double
        Get
            Return TaxPayableSixth * SHECessRate / 100
        End Get
    End Property
    Public ReadOnly Property SBCessPayableSixth() As Double
        Get
            Return ColumnSixth * SBCessRate / 100
        End Get
    End Property
    Public ReadOnly Property KrishiKalyanPayableSixth() As Double
        Get
            Return ColumnSixth * KrishiKalyanRate / 100
        End Get
    End Property

    ''' <summary>
    ''' The setter replaces the list object and raises no PropertyChanged. Validate refills whatever
    ''' list is set here and creates a new one when it is Nothing.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Validate only clears this list and never adds to it, so after validation it is empty.
    ''' </summary>
    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Rates must lie between 0 and 100 and the column amounts must not be negative. Refills ErrorMessages
    ''' and returns True when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Any exception during the checks shows a message box naming this class and falls through
        ' to Return False. In that case ErrorMessages may keep its old entries.
        Try
            Dim vErrorMessages As New List(Of clsValidateInfo)
            ' The checks run in a fixed order, and messages are added in that order: tax rate,
            ' then education, SHE, SB and Krishi Kalyan cess rates, then columns. Bounds are
            ' inclusive, so 0 and 100 pass and 100.01 fails.
            If TaxRate < 0 OrElse TaxRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Tax Rate", String.Format("Tax Rate {0} is not valid. Please enter a rate from 0 to 100.", TaxRate), ValidationResultType.Error))
            End If
            If EducationCessRate < 0 OrElse EducationCessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Education Cess Rate", String.Format("Education Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", EducationCessRate), ValidationResultType.Error))
            End If
            If SHECessRate < 0 OrElse SHECessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "SHE Cess Rate", String.Format("SHE Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SHECessRate), ValidationResultType.Error))
            End If
            If SBCessRate < 0 OrElse SBCessRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Swachh Bharat Cess Rate", String.Format("Swachh Bharat Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", SBCessRate), ValidationResultType.Error))
            End If
            If KrishiKalyanRate < 0 OrElse KrishiKalyanRate > 100 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Krishi Kalyan Cess Rate", String.Format("Krishi Kalyan Cess Rate {0} is not valid. Please enter a rate from 0 to 100.", KrishiKalyanRate), ValidationResultType.Error))
            End If
            ' All six columns share one entry, so two negative columns still give a single
            ' message, and it does not say which column failed.
            If ColumnFirst < 0 OrElse ColumnSecond < 0 OrElse ColumnThird < 0 OrElse ColumnFourth < 0 OrElse ColumnFifth < 0 OrElse ColumnSixth < 0 Then
                vErrorMessages.Add(New clsValidateInfo(Me, "Column", "Column values cannot be less than zero.", ValidationResultType.Error))
            End If

            ' Both setters accept Nothing, so the lists are created here before they are used.
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
            ' The same list object is kept and refilled item by item. Anything holding this
            ' BindingList therefore sees the Clear and each Add, which it would not if the list
            ' were replaced.
            ErrorMessages.Clear()
            For Each eItem As clsValidateInfo In vErrorMessages
                ErrorMessages.Add(eItem)
            Next
            WarningMessages.Clear()
            ' True only when no check added an entry.
            Return vErrorMessages.Count <= 0
        Catch ex As Exception
            MessageBox.Show("Validate clsAdvalorem " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The Error entries of ErrorMessages, one a line; "" when there are none.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString() As String
        Get
            ' Returns the empty string when ErrorMessages is Nothing or holds no Error entries.
            Dim sErr As String = String.Empty
            If ErrorMessages Is Nothing Then Return sErr
            For Each eItem As clsValidateInfo In ErrorMessages
                ' Every entry Validate adds is an Error, but a list set from outside may hold
                ' other types, and those are skipped.
                If eItem.ResultType = ValidationResultType.Error Then
                    ' Every message ends with a line break, the last one included. Two errors give
                    ' "A" + NewLine + "B" + NewLine.
                    sErr &= String.Format("{0}{1}", eItem.Message, Environment.NewLine)
                End If
            Next
            Return sErr
        End Get
    End Property

    Public Sub New()
        ' All three rates and all six columns are 0, so the constructor's Validate finds no error.
        Me.New(0, 0, 0)
    End Sub

    ''' <summary>Tax, education cess and SHE cess rates, then the six period values.</summary>
    Public Sub New(ByVal pTaxRate As Decimal, ByVal pEduCessRate As Decimal, ByVal pSHECessRate As Decimal, Optional ByVal pFirst As Double = 0, Optional ByVal pSecond As Double = 0, Optional ByVal pThird As Double = 0, Optional ByVal pFourth As Double = 0, Optional ByVal pFifth As Double = 0, Optional ByVal pSixth As Double = 0)
        ' The lists exist before any setter or Validate runs. The setters below raise
        ' PropertyChanged while no handler can yet be attached, which RaiseEvent allows without
        ' error.
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
        ' Rates are set before columns. Each column setter then adds to ColumnTotal as it runs;
        ' for example, pFirst 1000 and pSecond 2000 take the total from 1000 to 3000.
        TaxRate = pTaxRate
        EducationCessRate = pEduCessRate
        SHECessRate = pSHECessRate
        ColumnFirst = pFirst
        ColumnSecond = pSecond
        ColumnThird = pThird
        ColumnFourth = pFourth
        ColumnFifth = pFifth
        ColumnSixth = pSixth
        ' Out-of-range arguments do not throw. For example, a tax rate of 150 leaves one Error
        ' entry in ErrorMessages.
        Validate()
    End Sub

    ''' <summary>
    ''' Only stored properties raise this event. The computed payables and rate strings raise none,
    ''' so a change to ColumnFirst or TaxRate is the only notice that TaxPayableFirst now differs.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
